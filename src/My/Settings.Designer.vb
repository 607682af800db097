Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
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
         Global.System.Configuration.DefaultSettingValueAttribute("members.txt")>  _
        Public Property members_file() As String
            Get
                Return CType(Me("members_file"),String)
            End Get
            Set
                Me("members_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$500")>  _
        Public Property first_prize() As String
            Get
                Return CType(Me("first_prize"),String)
            End Get
            Set
                Me("first_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$100")>  _
        Public Property second_prize() As String
            Get
                Return CType(Me("second_prize"),String)
            End Get
            Set
                Me("second_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$50")>  _
        Public Property third_prize() As String
            Get
                Return CType(Me("third_prize"),String)
            End Get
            Set
                Me("third_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$25")>  _
        Public Property fourth_prize() As String
            Get
                Return CType(Me("fourth_prize"),String)
            End Get
            Set
                Me("fourth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$5")>  _
        Public Property fifth_prize() As String
            Get
                Return CType(Me("fifth_prize"),String)
            End Get
            Set
                Me("fifth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property out_of_bounds() As Integer
            Get
                Return CType(Me("out_of_bounds"),Integer)
            End Get
            Set
                Me("out_of_bounds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("A")>  _
        Public Property raffle_prefix() As String
            Get
                Return CType(Me("raffle_prefix"),String)
            End Get
            Set
                Me("raffle_prefix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property raffle_start() As Integer
            Get
                Return CType(Me("raffle_start"),Integer)
            End Get
            Set
                Me("raffle_start") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property raffle_last() As Integer
            Get
                Return CType(Me("raffle_last"),Integer)
            End Get
            Set
                Me("raffle_last") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property lms_last() As Integer
            Get
                Return CType(Me("lms_last"),Integer)
            End Get
            Set
                Me("lms_last") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property lms_start() As Integer
            Get
                Return CType(Me("lms_start"),Integer)
            End Get
            Set
                Me("lms_start") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("B")>  _
        Public Property lms_prefix() As String
            Get
                Return CType(Me("lms_prefix"),String)
            End Get
            Set
                Me("lms_prefix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Golf")>  _
        Public Property theme() As String
            Get
                Return CType(Me("theme"),String)
            End Get
            Set
                Me("theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property lms_draws() As Integer
            Get
                Return CType(Me("lms_draws"),Integer)
            End Get
            Set
                Me("lms_draws") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property countdown() As Integer
            Get
                Return CType(Me("countdown"),Integer)
            End Get
            Set
                Me("countdown") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property draw_first() As Boolean
            Get
                Return CType(Me("draw_first"),Boolean)
            End Get
            Set
                Me("draw_first") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property draw_second() As Boolean
            Get
                Return CType(Me("draw_second"),Boolean)
            End Get
            Set
                Me("draw_second") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property draw_third() As Boolean
            Get
                Return CType(Me("draw_third"),Boolean)
            End Get
            Set
                Me("draw_third") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property draw_fourth() As Boolean
            Get
                Return CType(Me("draw_fourth"),Boolean)
            End Get
            Set
                Me("draw_fourth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property draw_fifth() As Boolean
            Get
                Return CType(Me("draw_fifth"),Boolean)
            End Get
            Set
                Me("draw_fifth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property verbal_countdown() As Boolean
            Get
                Return CType(Me("verbal_countdown"),Boolean)
            End Get
            Set
                Me("verbal_countdown") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property verbal_winners() As Boolean
            Get
                Return CType(Me("verbal_winners"),Boolean)
            End Get
            Set
                Me("verbal_winners") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property verbal_sounds() As Boolean
            Get
                Return CType(Me("verbal_sounds"),Boolean)
            End Get
            Set
                Me("verbal_sounds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("background.jpg")>  _
        Public Property back_image() As String
            Get
                Return CType(Me("back_image"),String)
            End Get
            Set
                Me("back_image") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("advert.txt")>  _
        Public Property advert_file() As String
            Get
                Return CType(Me("advert_file"),String)
            End Get
            Set
                Me("advert_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("sponsor.jpg")>  _
        Public Property sponsor_image() As String
            Get
                Return CType(Me("sponsor_image"),String)
            End Get
            Set
                Me("sponsor_image") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property REGKEY() As Boolean
            Get
                Return CType(Me("REGKEY"),Boolean)
            End Get
            Set
                Me("REGKEY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property advert_text() As String
            Get
                Return CType(Me("advert_text"),String)
            End Get
            Set
                Me("advert_text") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property recover() As Boolean
            Get
                Return CType(Me("recover"),Boolean)
            End Get
            Set
                Me("recover") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property recover_rlms() As String
            Get
                Return CType(Me("recover_rlms"),String)
            End Get
            Set
                Me("recover_rlms") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property recover_seqStart() As Integer
            Get
                Return CType(Me("recover_seqStart"),Integer)
            End Get
            Set
                Me("recover_seqStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property recover_seqLMS() As Integer
            Get
                Return CType(Me("recover_seqLMS"),Integer)
            End Get
            Set
                Me("recover_seqLMS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property reverse() As Boolean
            Get
                Return CType(Me("reverse"),Boolean)
            End Get
            Set
                Me("reverse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property draw() As String
            Get
                Return CType(Me("draw"),String)
            End Get
            Set
                Me("draw") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1() As Boolean
            Get
                Return CType(Me("auto_1"),Boolean)
            End Get
            Set
                Me("auto_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2() As Boolean
            Get
                Return CType(Me("auto_2"),Boolean)
            End Get
            Set
                Me("auto_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3() As Boolean
            Get
                Return CType(Me("auto_3"),Boolean)
            End Get
            Set
                Me("auto_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_sun() As Boolean
            Get
                Return CType(Me("auto_1_sun"),Boolean)
            End Get
            Set
                Me("auto_1_sun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_mon() As Boolean
            Get
                Return CType(Me("auto_1_mon"),Boolean)
            End Get
            Set
                Me("auto_1_mon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_tue() As Boolean
            Get
                Return CType(Me("auto_1_tue"),Boolean)
            End Get
            Set
                Me("auto_1_tue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_wed() As Boolean
            Get
                Return CType(Me("auto_1_wed"),Boolean)
            End Get
            Set
                Me("auto_1_wed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_thu() As Boolean
            Get
                Return CType(Me("auto_1_thu"),Boolean)
            End Get
            Set
                Me("auto_1_thu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_fri() As Boolean
            Get
                Return CType(Me("auto_1_fri"),Boolean)
            End Get
            Set
                Me("auto_1_fri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_sat() As Boolean
            Get
                Return CType(Me("auto_1_sat"),Boolean)
            End Get
            Set
                Me("auto_1_sat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00:00")>  _
        Public Property auto_1_time() As String
            Get
                Return CType(Me("auto_1_time"),String)
            End Get
            Set
                Me("auto_1_time") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_sun() As Boolean
            Get
                Return CType(Me("auto_2_sun"),Boolean)
            End Get
            Set
                Me("auto_2_sun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_mon() As Boolean
            Get
                Return CType(Me("auto_2_mon"),Boolean)
            End Get
            Set
                Me("auto_2_mon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_tue() As Boolean
            Get
                Return CType(Me("auto_2_tue"),Boolean)
            End Get
            Set
                Me("auto_2_tue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_wed() As Boolean
            Get
                Return CType(Me("auto_2_wed"),Boolean)
            End Get
            Set
                Me("auto_2_wed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_thu() As Boolean
            Get
                Return CType(Me("auto_2_thu"),Boolean)
            End Get
            Set
                Me("auto_2_thu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_fri() As Boolean
            Get
                Return CType(Me("auto_2_fri"),Boolean)
            End Get
            Set
                Me("auto_2_fri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_sat() As Boolean
            Get
                Return CType(Me("auto_2_sat"),Boolean)
            End Get
            Set
                Me("auto_2_sat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00:00")>  _
        Public Property auto_2_time() As String
            Get
                Return CType(Me("auto_2_time"),String)
            End Get
            Set
                Me("auto_2_time") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_sun() As Boolean
            Get
                Return CType(Me("auto_3_sun"),Boolean)
            End Get
            Set
                Me("auto_3_sun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_mon() As Boolean
            Get
                Return CType(Me("auto_3_mon"),Boolean)
            End Get
            Set
                Me("auto_3_mon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_tue() As Boolean
            Get
                Return CType(Me("auto_3_tue"),Boolean)
            End Get
            Set
                Me("auto_3_tue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_wed() As Boolean
            Get
                Return CType(Me("auto_3_wed"),Boolean)
            End Get
            Set
                Me("auto_3_wed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_thu() As Boolean
            Get
                Return CType(Me("auto_3_thu"),Boolean)
            End Get
            Set
                Me("auto_3_thu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_fri() As Boolean
            Get
                Return CType(Me("auto_3_fri"),Boolean)
            End Get
            Set
                Me("auto_3_fri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_sat() As Boolean
            Get
                Return CType(Me("auto_3_sat"),Boolean)
            End Get
            Set
                Me("auto_3_sat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00:00")>  _
        Public Property auto_3_time() As String
            Get
                Return CType(Me("auto_3_time"),String)
            End Get
            Set
                Me("auto_3_time") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property auto_min() As Integer
            Get
                Return CType(Me("auto_min"),Integer)
            End Get
            Set
                Me("auto_min") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property pause_winner() As Boolean
            Get
                Return CType(Me("pause_winner"),Boolean)
            End Get
            Set
                Me("pause_winner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property pause_secs() As Integer
            Get
                Return CType(Me("pause_secs"),Integer)
            End Get
            Set
                Me("pause_secs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("card.jpg")>  _
        Public Property card_image() As String
            Get
                Return CType(Me("card_image"),String)
            End Get
            Set
                Me("card_image") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property saver_secs() As Integer
            Get
                Return CType(Me("saver_secs"),Integer)
            End Get
            Set
                Me("saver_secs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Green")>  _
        Public Property text_colour() As String
            Get
                Return CType(Me("text_colour"),String)
            End Get
            Set
                Me("text_colour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property wait_secs() As Integer
            Get
                Return CType(Me("wait_secs"),Integer)
            End Get
            Set
                Me("wait_secs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property win_disp() As Integer
            Get
                Return CType(Me("win_disp"),Integer)
            End Get
            Set
                Me("win_disp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property num_size() As Integer
            Get
                Return CType(Me("num_size"),Integer)
            End Get
            Set
                Me("num_size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bus_panel() As Boolean
            Get
                Return CType(Me("bus_panel"),Boolean)
            End Get
            Set
                Me("bus_panel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property back_colour() As String
            Get
                Return CType(Me("back_colour"),String)
            End Get
            Set
                Me("back_colour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card1() As String
            Get
                Return CType(Me("bus_card1"),String)
            End Get
            Set
                Me("bus_card1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card2() As String
            Get
                Return CType(Me("bus_card2"),String)
            End Get
            Set
                Me("bus_card2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card3() As String
            Get
                Return CType(Me("bus_card3"),String)
            End Get
            Set
                Me("bus_card3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card4() As String
            Get
                Return CType(Me("bus_card4"),String)
            End Get
            Set
                Me("bus_card4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card5() As String
            Get
                Return CType(Me("bus_card5"),String)
            End Get
            Set
                Me("bus_card5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card6() As String
            Get
                Return CType(Me("bus_card6"),String)
            End Get
            Set
                Me("bus_card6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card7() As String
            Get
                Return CType(Me("bus_card7"),String)
            End Get
            Set
                Me("bus_card7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bus_card8() As String
            Get
                Return CType(Me("bus_card8"),String)
            End Get
            Set
                Me("bus_card8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property win_panel() As Boolean
            Get
                Return CType(Me("win_panel"),Boolean)
            End Get
            Set
                Me("win_panel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lms_name() As Boolean
            Get
                Return CType(Me("lms_name"),Boolean)
            End Get
            Set
                Me("lms_name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lms_pause() As Boolean
            Get
                Return CType(Me("lms_pause"),Boolean)
            End Get
            Set
                Me("lms_pause") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property lms_pause_seq() As String
            Get
                Return CType(Me("lms_pause_seq"),String)
            End Get
            Set
                Me("lms_pause_seq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fill_rows() As Boolean
            Get
                Return CType(Me("fill_rows"),Boolean)
            End Get
            Set
                Me("fill_rows") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lms_exclude() As Boolean
            Get
                Return CType(Me("lms_exclude"),Boolean)
            End Get
            Set
                Me("lms_exclude") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property lms_excl_nums() As String
            Get
                Return CType(Me("lms_excl_nums"),String)
            End Get
            Set
                Me("lms_excl_nums") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_exclude() As Boolean
            Get
                Return CType(Me("rd_exclude"),Boolean)
            End Get
            Set
                Me("rd_exclude") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_nums() As String
            Get
                Return CType(Me("rd_excl_nums"),String)
            End Get
            Set
                Me("rd_excl_nums") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4() As Boolean
            Get
                Return CType(Me("auto_4"),Boolean)
            End Get
            Set
                Me("auto_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_sun() As Boolean
            Get
                Return CType(Me("auto_4_sun"),Boolean)
            End Get
            Set
                Me("auto_4_sun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_mon() As Boolean
            Get
                Return CType(Me("auto_4_mon"),Boolean)
            End Get
            Set
                Me("auto_4_mon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_tue() As Boolean
            Get
                Return CType(Me("auto_4_tue"),Boolean)
            End Get
            Set
                Me("auto_4_tue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_wed() As Boolean
            Get
                Return CType(Me("auto_4_wed"),Boolean)
            End Get
            Set
                Me("auto_4_wed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_thu() As Boolean
            Get
                Return CType(Me("auto_4_thu"),Boolean)
            End Get
            Set
                Me("auto_4_thu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_fri() As Boolean
            Get
                Return CType(Me("auto_4_fri"),Boolean)
            End Get
            Set
                Me("auto_4_fri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_sat() As Boolean
            Get
                Return CType(Me("auto_4_sat"),Boolean)
            End Get
            Set
                Me("auto_4_sat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00:00")>  _
        Public Property auto_4_time() As String
            Get
                Return CType(Me("auto_4_time"),String)
            End Get
            Set
                Me("auto_4_time") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property bingo_ball() As Integer
            Get
                Return CType(Me("bingo_ball"),Integer)
            End Get
            Set
                Me("bingo_ball") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Full House")>  _
        Public Property bingo_p1() As String
            Get
                Return CType(Me("bingo_p1"),String)
            End Get
            Set
                Me("bingo_p1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("eg. Bullseye")>  _
        Public Property bingo_p2() As String
            Get
                Return CType(Me("bingo_p2"),String)
            End Get
            Set
                Me("bingo_p2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kellys Eye")>  _
        Public Property lingo01() As String
            Get
                Return CType(Me("lingo01"),String)
            End Get
            Set
                Me("lingo01") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"One Little Duck")>  _
        Public Property lingo02() As String
            Get
                Return CType(Me("lingo02"),String)
            End Get
            Set
                Me("lingo02") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("One Little Flea")>  _
        Public Property lingo03() As String
            Get
                Return CType(Me("lingo03"),String)
            End Get
            Set
                Me("lingo03") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Knock at the Door")>  _
        Public Property lingo04() As String
            Get
                Return CType(Me("lingo04"),String)
            End Get
            Set
                Me("lingo04") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Man Alive")>  _
        Public Property lingo05() As String
            Get
                Return CType(Me("lingo05"),String)
            End Get
            Set
                Me("lingo05") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Just a Click")>  _
        Public Property lingo06() As String
            Get
                Return CType(Me("lingo06"),String)
            End Get
            Set
                Me("lingo06") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lucky Seven")>  _
        Public Property lingo07() As String
            Get
                Return CType(Me("lingo07"),String)
            End Get
            Set
                Me("lingo07") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("One Fat Lady")>  _
        Public Property lingo08() As String
            Get
                Return CType(Me("lingo08"),String)
            End Get
            Set
                Me("lingo08") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Doctors Orders")>  _
        Public Property lingo09() As String
            Get
                Return CType(Me("lingo09"),String)
            End Get
            Set
                Me("lingo09") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Big Ben")>  _
        Public Property lingo10() As String
            Get
                Return CType(Me("lingo10"),String)
            End Get
            Set
                Me("lingo10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Legs Eleven")>  _
        Public Property lingo11() As String
            Get
                Return CType(Me("lingo11"),String)
            End Get
            Set
                Me("lingo11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("One Dozen")>  _
        Public Property lingo12() As String
            Get
                Return CType(Me("lingo12"),String)
            End Get
            Set
                Me("lingo12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lucky for Some")>  _
        Public Property lingo13() As String
            Get
                Return CType(Me("lingo13"),String)
            End Get
            Set
                Me("lingo13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Valentines Day")>  _
        Public Property lingo14() As String
            Get
                Return CType(Me("lingo14"),String)
            End Get
            Set
                Me("lingo14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Young and keen")>  _
        Public Property lingo15() As String
            Get
                Return CType(Me("lingo15"),String)
            End Get
            Set
                Me("lingo15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sweet Sixteen")>  _
        Public Property lingo16() As String
            Get
                Return CType(Me("lingo16"),String)
            End Get
            Set
                Me("lingo16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Dancing Queen")>  _
        Public Property lingo17() As String
            Get
                Return CType(Me("lingo17"),String)
            End Get
            Set
                Me("lingo17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Coming of Age")>  _
        Public Property lingo18() As String
            Get
                Return CType(Me("lingo18"),String)
            End Get
            Set
                Me("lingo18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Goodbye Teens")>  _
        Public Property lingo19() As String
            Get
                Return CType(Me("lingo19"),String)
            End Get
            Set
                Me("lingo19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("One Score")>  _
        Public Property lingo20() As String
            Get
                Return CType(Me("lingo20"),String)
            End Get
            Set
                Me("lingo20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Key of the Door")>  _
        Public Property lingo21() As String
            Get
                Return CType(Me("lingo21"),String)
            End Get
            Set
                Me("lingo21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Two Little Ducks")>  _
        Public Property lingo22() As String
            Get
                Return CType(Me("lingo22"),String)
            End Get
            Set
                Me("lingo22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("A Duck and a Flea")>  _
        Public Property lingo23() As String
            Get
                Return CType(Me("lingo23"),String)
            End Get
            Set
                Me("lingo23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Two Dozen")>  _
        Public Property lingo24() As String
            Get
                Return CType(Me("lingo24"),String)
            End Get
            Set
                Me("lingo24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Duck and Dive")>  _
        Public Property lingo25() As String
            Get
                Return CType(Me("lingo25"),String)
            End Get
            Set
                Me("lingo25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pick and Mix")>  _
        Public Property lingo26() As String
            Get
                Return CType(Me("lingo26"),String)
            End Get
            Set
                Me("lingo26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Little Duck with a Crutch")>  _
        Public Property lingo27() As String
            Get
                Return CType(Me("lingo27"),String)
            End Get
            Set
                Me("lingo27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Over Weight")>  _
        Public Property lingo28() As String
            Get
                Return CType(Me("lingo28"),String)
            End Get
            Set
                Me("lingo28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("In Your Prime")>  _
        Public Property lingo29() As String
            Get
                Return CType(Me("lingo29"),String)
            End Get
            Set
                Me("lingo29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Dirty Gertie")>  _
        Public Property lingo30() As String
            Get
                Return CType(Me("lingo30"),String)
            End Get
            Set
                Me("lingo30") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Get Up and Run")>  _
        Public Property lingo31() As String
            Get
                Return CType(Me("lingo31"),String)
            End Get
            Set
                Me("lingo31") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Buckle My Shoe")>  _
        Public Property lingo32() As String
            Get
                Return CType(Me("lingo32"),String)
            End Get
            Set
                Me("lingo32") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Dirty Fleas")>  _
        Public Property lingo33() As String
            Get
                Return CType(Me("lingo33"),String)
            End Get
            Set
                Me("lingo33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ask for More")>  _
        Public Property lingo34() As String
            Get
                Return CType(Me("lingo34"),String)
            End Get
            Set
                Me("lingo34") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Jump and Jive")>  _
        Public Property lingo35() As String
            Get
                Return CType(Me("lingo35"),String)
            End Get
            Set
                Me("lingo35") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Three Dozen")>  _
        Public Property lingo36() As String
            Get
                Return CType(Me("lingo36"),String)
            End Get
            Set
                Me("lingo36") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("More Than Eleven")>  _
        Public Property lingo37() As String
            Get
                Return CType(Me("lingo37"),String)
            End Get
            Set
                Me("lingo37") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Youre Late")>  _
        Public Property lingo38() As String
            Get
                Return CType(Me("lingo38"),String)
            End Get
            Set
                Me("lingo38") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("All the steps")>  _
        Public Property lingo39() As String
            Get
                Return CType(Me("lingo39"),String)
            End Get
            Set
                Me("lingo39") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Naughty Forty")>  _
        Public Property lingo40() As String
            Get
                Return CType(Me("lingo40"),String)
            End Get
            Set
                Me("lingo40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Life Has Begun")>  _
        Public Property lingo41() As String
            Get
                Return CType(Me("lingo41"),String)
            End Get
            Set
                Me("lingo41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Winnie the Pooh")>  _
        Public Property lingo42() As String
            Get
                Return CType(Me("lingo42"),String)
            End Get
            Set
                Me("lingo42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Down on your Knees")>  _
        Public Property lingo43() As String
            Get
                Return CType(Me("lingo43"),String)
            End Get
            Set
                Me("lingo43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Droopy Drawers")>  _
        Public Property lingo44() As String
            Get
                Return CType(Me("lingo44"),String)
            End Get
            Set
                Me("lingo44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Four and Five")>  _
        Public Property lingo45() As String
            Get
                Return CType(Me("lingo45"),String)
            End Get
            Set
                Me("lingo45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Up to Tricks")>  _
        Public Property lingo46() As String
            Get
                Return CType(Me("lingo46"),String)
            End Get
            Set
                Me("lingo46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Four and Seven")>  _
        Public Property lingo47() As String
            Get
                Return CType(Me("lingo47"),String)
            End Get
            Set
                Me("lingo47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Four Dozen")>  _
        Public Property lingo48() As String
            Get
                Return CType(Me("lingo48"),String)
            End Get
            Set
                Me("lingo48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nice and Shine")>  _
        Public Property lingo49() As String
            Get
                Return CType(Me("lingo49"),String)
            End Get
            Set
                Me("lingo49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bulls Eye")>  _
        Public Property lingo50() As String
            Get
                Return CType(Me("lingo50"),String)
            End Get
            Set
                Me("lingo50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tweak of the Thumb")>  _
        Public Property lingo51() As String
            Get
                Return CType(Me("lingo51"),String)
            End Get
            Set
                Me("lingo51") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Chicken Vindaloo")>  _
        Public Property lingo52() As String
            Get
                Return CType(Me("lingo52"),String)
            End Get
            Set
                Me("lingo52") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Stuck in the Tree")>  _
        Public Property lingo53() As String
            Get
                Return CType(Me("lingo53"),String)
            End Get
            Set
                Me("lingo53") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Clean the Floor")>  _
        Public Property lingo54() As String
            Get
                Return CType(Me("lingo54"),String)
            End Get
            Set
                Me("lingo54") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Snakes Alive")>  _
        Public Property lingo55() As String
            Get
                Return CType(Me("lingo55"),String)
            End Get
            Set
                Me("lingo55") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Was she worth it")>  _
        Public Property lingo56() As String
            Get
                Return CType(Me("lingo56"),String)
            End Get
            Set
                Me("lingo56") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Heinz Varieties")>  _
        Public Property lingo57() As String
            Get
                Return CType(Me("lingo57"),String)
            End Get
            Set
                Me("lingo57") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Make Them Wait")>  _
        Public Property lingo58() As String
            Get
                Return CType(Me("lingo58"),String)
            End Get
            Set
                Me("lingo58") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Brighton Line")>  _
        Public Property lingo59() As String
            Get
                Return CType(Me("lingo59"),String)
            End Get
            Set
                Me("lingo59") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Five Dozen")>  _
        Public Property lingo60() As String
            Get
                Return CType(Me("lingo60"),String)
            End Get
            Set
                Me("lingo60") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bakers Bun")>  _
        Public Property lingo61() As String
            Get
                Return CType(Me("lingo61"),String)
            End Get
            Set
                Me("lingo61") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Turn to the Screw")>  _
        Public Property lingo62() As String
            Get
                Return CType(Me("lingo62"),String)
            End Get
            Set
                Me("lingo62") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tickle Me")>  _
        Public Property lingo63() As String
            Get
                Return CType(Me("lingo63"),String)
            End Get
            Set
                Me("lingo63") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Cats Paw")>  _
        Public Property lingo64() As String
            Get
                Return CType(Me("lingo64"),String)
            End Get
            Set
                Me("lingo64") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Old Age Pension")>  _
        Public Property lingo65() As String
            Get
                Return CType(Me("lingo65"),String)
            End Get
            Set
                Me("lingo65") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Clickety Click")>  _
        Public Property lingo66() As String
            Get
                Return CType(Me("lingo66"),String)
            End Get
            Set
                Me("lingo66") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Made in Heaven")>  _
        Public Property lingo67() As String
            Get
                Return CType(Me("lingo67"),String)
            End Get
            Set
                Me("lingo67") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Saving Grace")>  _
        Public Property lingo68() As String
            Get
                Return CType(Me("lingo68"),String)
            End Get
            Set
                Me("lingo68") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Thats Rude")>  _
        Public Property lingo69() As String
            Get
                Return CType(Me("lingo69"),String)
            End Get
            Set
                Me("lingo69") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Three Score and 10")>  _
        Public Property lingo70() As String
            Get
                Return CType(Me("lingo70"),String)
            End Get
            Set
                Me("lingo70") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bang on the Drum")>  _
        Public Property lingo71() As String
            Get
                Return CType(Me("lingo71"),String)
            End Get
            Set
                Me("lingo71") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("In For A Pooh")>  _
        Public Property lingo72() As String
            Get
                Return CType(Me("lingo72"),String)
            End Get
            Set
                Me("lingo72") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Crutch and a Flea")>  _
        Public Property lingo73() As String
            Get
                Return CType(Me("lingo73"),String)
            End Get
            Set
                Me("lingo73") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Candy Store")>  _
        Public Property lingo74() As String
            Get
                Return CType(Me("lingo74"),String)
            End Get
            Set
                Me("lingo74") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Strive and Strive")>  _
        Public Property lingo75() As String
            Get
                Return CType(Me("lingo75"),String)
            End Get
            Set
                Me("lingo75") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Trombones")>  _
        Public Property lingo76() As String
            Get
                Return CType(Me("lingo76"),String)
            End Get
            Set
                Me("lingo76") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("All the sevens")>  _
        Public Property lingo77() As String
            Get
                Return CType(Me("lingo77"),String)
            End Get
            Set
                Me("lingo77") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Heavens Gate")>  _
        Public Property lingo78() As String
            Get
                Return CType(Me("lingo78"),String)
            End Get
            Set
                Me("lingo78") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("One More Time")>  _
        Public Property lingo79() As String
            Get
                Return CType(Me("lingo79"),String)
            End Get
            Set
                Me("lingo79") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ghandis Breakfast")>  _
        Public Property lingo80() As String
            Get
                Return CType(Me("lingo80"),String)
            End Get
            Set
                Me("lingo80") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Cinnamon Bun")>  _
        Public Property lingo81() As String
            Get
                Return CType(Me("lingo81"),String)
            End Get
            Set
                Me("lingo81") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fat Lady and a Duck")>  _
        Public Property lingo82() As String
            Get
                Return CType(Me("lingo82"),String)
            End Get
            Set
                Me("lingo82") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fat Lady and a Flea")>  _
        Public Property lingo83() As String
            Get
                Return CType(Me("lingo83"),String)
            End Get
            Set
                Me("lingo83") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Seven Dozen")>  _
        Public Property lingo84() As String
            Get
                Return CType(Me("lingo84"),String)
            End Get
            Set
                Me("lingo84") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Staying Alive")>  _
        Public Property lingo85() As String
            Get
                Return CType(Me("lingo85"),String)
            End Get
            Set
                Me("lingo85") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Between the Sticks")>  _
        Public Property lingo86() As String
            Get
                Return CType(Me("lingo86"),String)
            End Get
            Set
                Me("lingo86") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fat Lady with a Crutch")>  _
        Public Property lingo87() As String
            Get
                Return CType(Me("lingo87"),String)
            End Get
            Set
                Me("lingo87") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Two Fat Ladies")>  _
        Public Property lingo88() As String
            Get
                Return CType(Me("lingo88"),String)
            End Get
            Set
                Me("lingo88") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("All But One")>  _
        Public Property lingo89() As String
            Get
                Return CType(Me("lingo89"),String)
            End Get
            Set
                Me("lingo89") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("End of the Line")>  _
        Public Property lingo90() As String
            Get
                Return CType(Me("lingo90"),String)
            End Get
            Set
                Me("lingo90") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property bingo_speed() As Boolean
            Get
                Return CType(Me("bingo_speed"),Boolean)
            End Get
            Set
                Me("bingo_speed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Out Of Bounds")>  _
        Public Property ofbword() As String
            Get
                Return CType(Me("ofbword"),String)
            End Get
            Set
                Me("ofbword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property bg_default() As Boolean
            Get
                Return CType(Me("bg_default"),Boolean)
            End Get
            Set
                Me("bg_default") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bus_sml() As Boolean
            Get
                Return CType(Me("bus_sml"),Boolean)
            End Get
            Set
                Me("bus_sml") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property rd_act_1() As Boolean
            Get
                Return CType(Me("rd_act_1"),Boolean)
            End Get
            Set
                Me("rd_act_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("A")>  _
        Public Property rd_pre_1() As String
            Get
                Return CType(Me("rd_pre_1"),String)
            End Get
            Set
                Me("rd_pre_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property rd_start_1() As Integer
            Get
                Return CType(Me("rd_start_1"),Integer)
            End Get
            Set
                Me("rd_start_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property rd_last_1() As Integer
            Get
                Return CType(Me("rd_last_1"),Integer)
            End Get
            Set
                Me("rd_last_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_excl_1() As Boolean
            Get
                Return CType(Me("rd_excl_1"),Boolean)
            End Get
            Set
                Me("rd_excl_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_num_1() As String
            Get
                Return CType(Me("rd_excl_num_1"),String)
            End Get
            Set
                Me("rd_excl_num_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_act_2() As Boolean
            Get
                Return CType(Me("rd_act_2"),Boolean)
            End Get
            Set
                Me("rd_act_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_pre_2() As String
            Get
                Return CType(Me("rd_pre_2"),String)
            End Get
            Set
                Me("rd_pre_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_start_2() As Integer
            Get
                Return CType(Me("rd_start_2"),Integer)
            End Get
            Set
                Me("rd_start_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_last_2() As Integer
            Get
                Return CType(Me("rd_last_2"),Integer)
            End Get
            Set
                Me("rd_last_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_excl_2() As Boolean
            Get
                Return CType(Me("rd_excl_2"),Boolean)
            End Get
            Set
                Me("rd_excl_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_num_2() As String
            Get
                Return CType(Me("rd_excl_num_2"),String)
            End Get
            Set
                Me("rd_excl_num_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_act_3() As Boolean
            Get
                Return CType(Me("rd_act_3"),Boolean)
            End Get
            Set
                Me("rd_act_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_pre_3() As String
            Get
                Return CType(Me("rd_pre_3"),String)
            End Get
            Set
                Me("rd_pre_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_start_3() As Integer
            Get
                Return CType(Me("rd_start_3"),Integer)
            End Get
            Set
                Me("rd_start_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_last_3() As Integer
            Get
                Return CType(Me("rd_last_3"),Integer)
            End Get
            Set
                Me("rd_last_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_excl_3() As Boolean
            Get
                Return CType(Me("rd_excl_3"),Boolean)
            End Get
            Set
                Me("rd_excl_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_num_3() As String
            Get
                Return CType(Me("rd_excl_num_3"),String)
            End Get
            Set
                Me("rd_excl_num_3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_act_4() As Boolean
            Get
                Return CType(Me("rd_act_4"),Boolean)
            End Get
            Set
                Me("rd_act_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_pre_4() As String
            Get
                Return CType(Me("rd_pre_4"),String)
            End Get
            Set
                Me("rd_pre_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_start_4() As Integer
            Get
                Return CType(Me("rd_start_4"),Integer)
            End Get
            Set
                Me("rd_start_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_last_4() As Integer
            Get
                Return CType(Me("rd_last_4"),Integer)
            End Get
            Set
                Me("rd_last_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_excl_4() As Boolean
            Get
                Return CType(Me("rd_excl_4"),Boolean)
            End Get
            Set
                Me("rd_excl_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_num_4() As String
            Get
                Return CType(Me("rd_excl_num_4"),String)
            End Get
            Set
                Me("rd_excl_num_4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_act_5() As Boolean
            Get
                Return CType(Me("rd_act_5"),Boolean)
            End Get
            Set
                Me("rd_act_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_pre_5() As String
            Get
                Return CType(Me("rd_pre_5"),String)
            End Get
            Set
                Me("rd_pre_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_start_5() As Integer
            Get
                Return CType(Me("rd_start_5"),Integer)
            End Get
            Set
                Me("rd_start_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_last_5() As Integer
            Get
                Return CType(Me("rd_last_5"),Integer)
            End Get
            Set
                Me("rd_last_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_excl_5() As Boolean
            Get
                Return CType(Me("rd_excl_5"),Boolean)
            End Get
            Set
                Me("rd_excl_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_num_5() As String
            Get
                Return CType(Me("rd_excl_num_5"),String)
            End Get
            Set
                Me("rd_excl_num_5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_act_6() As Boolean
            Get
                Return CType(Me("rd_act_6"),Boolean)
            End Get
            Set
                Me("rd_act_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_pre_6() As String
            Get
                Return CType(Me("rd_pre_6"),String)
            End Get
            Set
                Me("rd_pre_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_start_6() As Integer
            Get
                Return CType(Me("rd_start_6"),Integer)
            End Get
            Set
                Me("rd_start_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property rd_last_6() As Integer
            Get
                Return CType(Me("rd_last_6"),Integer)
            End Get
            Set
                Me("rd_last_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rd_excl_6() As Boolean
            Get
                Return CType(Me("rd_excl_6"),Boolean)
            End Get
            Set
                Me("rd_excl_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property rd_excl_num_6() As String
            Get
                Return CType(Me("rd_excl_num_6"),String)
            End Get
            Set
                Me("rd_excl_num_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lms_pause_win() As Boolean
            Get
                Return CType(Me("lms_pause_win"),Boolean)
            End Get
            Set
                Me("lms_pause_win") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property full_screen() As Boolean
            Get
                Return CType(Me("full_screen"),Boolean)
            End Get
            Set
                Me("full_screen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property f11_status() As Boolean
            Get
                Return CType(Me("f11_status"),Boolean)
            End Get
            Set
                Me("f11_status") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Members Draw")>  _
        Public Property auto_1_type() As String
            Get
                Return CType(Me("auto_1_type"),String)
            End Get
            Set
                Me("auto_1_type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_1_draw_first() As Boolean
            Get
                Return CType(Me("auto_1_draw_first"),Boolean)
            End Get
            Set
                Me("auto_1_draw_first") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_1_draw_second() As Boolean
            Get
                Return CType(Me("auto_1_draw_second"),Boolean)
            End Get
            Set
                Me("auto_1_draw_second") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_1_draw_third() As Boolean
            Get
                Return CType(Me("auto_1_draw_third"),Boolean)
            End Get
            Set
                Me("auto_1_draw_third") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_draw_fourth() As Boolean
            Get
                Return CType(Me("auto_1_draw_fourth"),Boolean)
            End Get
            Set
                Me("auto_1_draw_fourth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_1_draw_fifth() As Boolean
            Get
                Return CType(Me("auto_1_draw_fifth"),Boolean)
            End Get
            Set
                Me("auto_1_draw_fifth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$500")>  _
        Public Property auto_1_first_prize() As String
            Get
                Return CType(Me("auto_1_first_prize"),String)
            End Get
            Set
                Me("auto_1_first_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$100")>  _
        Public Property auto_1_second_prize() As String
            Get
                Return CType(Me("auto_1_second_prize"),String)
            End Get
            Set
                Me("auto_1_second_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$50")>  _
        Public Property auto_1_third_prize() As String
            Get
                Return CType(Me("auto_1_third_prize"),String)
            End Get
            Set
                Me("auto_1_third_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$25")>  _
        Public Property auto_1_fourth_prize() As String
            Get
                Return CType(Me("auto_1_fourth_prize"),String)
            End Get
            Set
                Me("auto_1_fourth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$5")>  _
        Public Property auto_1_fifth_prize() As String
            Get
                Return CType(Me("auto_1_fifth_prize"),String)
            End Get
            Set
                Me("auto_1_fifth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Golf")>  _
        Public Property auto_1_theme() As String
            Get
                Return CType(Me("auto_1_theme"),String)
            End Get
            Set
                Me("auto_1_theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("members.txt")>  _
        Public Property auto_1_file() As String
            Get
                Return CType(Me("auto_1_file"),String)
            End Get
            Set
                Me("auto_1_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Members Draw")>  _
        Public Property auto_2_type() As String
            Get
                Return CType(Me("auto_2_type"),String)
            End Get
            Set
                Me("auto_2_type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_2_draw_first() As Boolean
            Get
                Return CType(Me("auto_2_draw_first"),Boolean)
            End Get
            Set
                Me("auto_2_draw_first") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_2_draw_second() As Boolean
            Get
                Return CType(Me("auto_2_draw_second"),Boolean)
            End Get
            Set
                Me("auto_2_draw_second") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_2_draw_third() As Boolean
            Get
                Return CType(Me("auto_2_draw_third"),Boolean)
            End Get
            Set
                Me("auto_2_draw_third") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_draw_fourth() As Boolean
            Get
                Return CType(Me("auto_2_draw_fourth"),Boolean)
            End Get
            Set
                Me("auto_2_draw_fourth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_2_draw_fifth() As Boolean
            Get
                Return CType(Me("auto_2_draw_fifth"),Boolean)
            End Get
            Set
                Me("auto_2_draw_fifth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$500")>  _
        Public Property auto_2_first_prize() As String
            Get
                Return CType(Me("auto_2_first_prize"),String)
            End Get
            Set
                Me("auto_2_first_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$100")>  _
        Public Property auto_2_second_prize() As String
            Get
                Return CType(Me("auto_2_second_prize"),String)
            End Get
            Set
                Me("auto_2_second_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$50")>  _
        Public Property auto_2_third_prize() As String
            Get
                Return CType(Me("auto_2_third_prize"),String)
            End Get
            Set
                Me("auto_2_third_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$25")>  _
        Public Property auto_2_fourth_prize() As String
            Get
                Return CType(Me("auto_2_fourth_prize"),String)
            End Get
            Set
                Me("auto_2_fourth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$5")>  _
        Public Property auto_2_fifth_prize() As String
            Get
                Return CType(Me("auto_2_fifth_prize"),String)
            End Get
            Set
                Me("auto_2_fifth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Golf")>  _
        Public Property auto_2_theme() As String
            Get
                Return CType(Me("auto_2_theme"),String)
            End Get
            Set
                Me("auto_2_theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("members.txt")>  _
        Public Property auto_2_file() As String
            Get
                Return CType(Me("auto_2_file"),String)
            End Get
            Set
                Me("auto_2_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Members Draw")>  _
        Public Property auto_3_type() As String
            Get
                Return CType(Me("auto_3_type"),String)
            End Get
            Set
                Me("auto_3_type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_3_draw_first() As Boolean
            Get
                Return CType(Me("auto_3_draw_first"),Boolean)
            End Get
            Set
                Me("auto_3_draw_first") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_3_draw_second() As Boolean
            Get
                Return CType(Me("auto_3_draw_second"),Boolean)
            End Get
            Set
                Me("auto_3_draw_second") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_3_draw_third() As Boolean
            Get
                Return CType(Me("auto_3_draw_third"),Boolean)
            End Get
            Set
                Me("auto_3_draw_third") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_draw_fourth() As Boolean
            Get
                Return CType(Me("auto_3_draw_fourth"),Boolean)
            End Get
            Set
                Me("auto_3_draw_fourth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_3_draw_fifth() As Boolean
            Get
                Return CType(Me("auto_3_draw_fifth"),Boolean)
            End Get
            Set
                Me("auto_3_draw_fifth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$500")>  _
        Public Property auto_3_first_prize() As String
            Get
                Return CType(Me("auto_3_first_prize"),String)
            End Get
            Set
                Me("auto_3_first_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$100")>  _
        Public Property auto_3_second_prize() As String
            Get
                Return CType(Me("auto_3_second_prize"),String)
            End Get
            Set
                Me("auto_3_second_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$50")>  _
        Public Property auto_3_third_prize() As String
            Get
                Return CType(Me("auto_3_third_prize"),String)
            End Get
            Set
                Me("auto_3_third_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$25")>  _
        Public Property auto_3_fourth_prize() As String
            Get
                Return CType(Me("auto_3_fourth_prize"),String)
            End Get
            Set
                Me("auto_3_fourth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$5")>  _
        Public Property auto_3_fifth_prize() As String
            Get
                Return CType(Me("auto_3_fifth_prize"),String)
            End Get
            Set
                Me("auto_3_fifth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Golf")>  _
        Public Property auto_3_theme() As String
            Get
                Return CType(Me("auto_3_theme"),String)
            End Get
            Set
                Me("auto_3_theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("members.txt")>  _
        Public Property auto_3_file() As String
            Get
                Return CType(Me("auto_3_file"),String)
            End Get
            Set
                Me("auto_3_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Members Draw")>  _
        Public Property auto_4_type() As String
            Get
                Return CType(Me("auto_4_type"),String)
            End Get
            Set
                Me("auto_4_type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_4_draw_first() As Boolean
            Get
                Return CType(Me("auto_4_draw_first"),Boolean)
            End Get
            Set
                Me("auto_4_draw_first") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_4_draw_second() As Boolean
            Get
                Return CType(Me("auto_4_draw_second"),Boolean)
            End Get
            Set
                Me("auto_4_draw_second") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property auto_4_draw_third() As Boolean
            Get
                Return CType(Me("auto_4_draw_third"),Boolean)
            End Get
            Set
                Me("auto_4_draw_third") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_draw_fourth() As Boolean
            Get
                Return CType(Me("auto_4_draw_fourth"),Boolean)
            End Get
            Set
                Me("auto_4_draw_fourth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_4_draw_fifth() As Boolean
            Get
                Return CType(Me("auto_4_draw_fifth"),Boolean)
            End Get
            Set
                Me("auto_4_draw_fifth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$500")>  _
        Public Property auto_4_first_prize() As String
            Get
                Return CType(Me("auto_4_first_prize"),String)
            End Get
            Set
                Me("auto_4_first_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$100")>  _
        Public Property auto_4_second_prize() As String
            Get
                Return CType(Me("auto_4_second_prize"),String)
            End Get
            Set
                Me("auto_4_second_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$50")>  _
        Public Property auto_4_third_prize() As String
            Get
                Return CType(Me("auto_4_third_prize"),String)
            End Get
            Set
                Me("auto_4_third_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$25")>  _
        Public Property auto_4_fourth_prize() As String
            Get
                Return CType(Me("auto_4_fourth_prize"),String)
            End Get
            Set
                Me("auto_4_fourth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$5")>  _
        Public Property auto_4_fifth_prize() As String
            Get
                Return CType(Me("auto_4_fifth_prize"),String)
            End Get
            Set
                Me("auto_4_fifth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Golf")>  _
        Public Property auto_4_theme() As String
            Get
                Return CType(Me("auto_4_theme"),String)
            End Get
            Set
                Me("auto_4_theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("members.txt")>  _
        Public Property auto_4_file() As String
            Get
                Return CType(Me("auto_4_file"),String)
            End Get
            Set
                Me("auto_4_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("members.txt")>  _
        Public Property orig_members_file() As String
            Get
                Return CType(Me("orig_members_file"),String)
            End Get
            Set
                Me("orig_members_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Golf")>  _
        Public Property orig_theme() As String
            Get
                Return CType(Me("orig_theme"),String)
            End Get
            Set
                Me("orig_theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$500")>  _
        Public Property orig_first_prize() As String
            Get
                Return CType(Me("orig_first_prize"),String)
            End Get
            Set
                Me("orig_first_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$100")>  _
        Public Property orig_second_prize() As String
            Get
                Return CType(Me("orig_second_prize"),String)
            End Get
            Set
                Me("orig_second_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$50")>  _
        Public Property orig_third_prize() As String
            Get
                Return CType(Me("orig_third_prize"),String)
            End Get
            Set
                Me("orig_third_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$25")>  _
        Public Property orig_fourth_prize() As String
            Get
                Return CType(Me("orig_fourth_prize"),String)
            End Get
            Set
                Me("orig_fourth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("$5")>  _
        Public Property orig_fifth_prize() As String
            Get
                Return CType(Me("orig_fifth_prize"),String)
            End Get
            Set
                Me("orig_fifth_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property orig_draw_first() As Boolean
            Get
                Return CType(Me("orig_draw_first"),Boolean)
            End Get
            Set
                Me("orig_draw_first") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property orig_draw_second() As Boolean
            Get
                Return CType(Me("orig_draw_second"),Boolean)
            End Get
            Set
                Me("orig_draw_second") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property orig_draw_third() As Boolean
            Get
                Return CType(Me("orig_draw_third"),Boolean)
            End Get
            Set
                Me("orig_draw_third") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orig_draw_fourth() As Boolean
            Get
                Return CType(Me("orig_draw_fourth"),Boolean)
            End Get
            Set
                Me("orig_draw_fourth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property orig_draw_fifth() As Boolean
            Get
                Return CType(Me("orig_draw_fifth"),Boolean)
            End Get
            Set
                Me("orig_draw_fifth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto_draw_active() As Boolean
            Get
                Return CType(Me("auto_draw_active"),Boolean)
            End Get
            Set
                Me("auto_draw_active") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property use_web_random() As Boolean
            Get
                Return CType(Me("use_web_random"),Boolean)
            End Get
            Set
                Me("use_web_random") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lms_rebuy() As Boolean
            Get
                Return CType(Me("lms_rebuy"),Boolean)
            End Get
            Set
                Me("lms_rebuy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property activate() As Boolean
            Get
                Return CType(Me("activate"),Boolean)
            End Get
            Set
                Me("activate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mega_raffle() As Boolean
            Get
                Return CType(Me("mega_raffle"),Boolean)
            End Get
            Set
                Me("mega_raffle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_6() As Boolean
            Get
                Return CType(Me("mr_6"),Boolean)
            End Get
            Set
                Me("mr_6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_7() As Boolean
            Get
                Return CType(Me("mr_7"),Boolean)
            End Get
            Set
                Me("mr_7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_8() As Boolean
            Get
                Return CType(Me("mr_8"),Boolean)
            End Get
            Set
                Me("mr_8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_9() As Boolean
            Get
                Return CType(Me("mr_9"),Boolean)
            End Get
            Set
                Me("mr_9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_10() As Boolean
            Get
                Return CType(Me("mr_10"),Boolean)
            End Get
            Set
                Me("mr_10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_11() As Boolean
            Get
                Return CType(Me("mr_11"),Boolean)
            End Get
            Set
                Me("mr_11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_12() As Boolean
            Get
                Return CType(Me("mr_12"),Boolean)
            End Get
            Set
                Me("mr_12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_13() As Boolean
            Get
                Return CType(Me("mr_13"),Boolean)
            End Get
            Set
                Me("mr_13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_14() As Boolean
            Get
                Return CType(Me("mr_14"),Boolean)
            End Get
            Set
                Me("mr_14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_15() As Boolean
            Get
                Return CType(Me("mr_15"),Boolean)
            End Get
            Set
                Me("mr_15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_16() As Boolean
            Get
                Return CType(Me("mr_16"),Boolean)
            End Get
            Set
                Me("mr_16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_17() As Boolean
            Get
                Return CType(Me("mr_17"),Boolean)
            End Get
            Set
                Me("mr_17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_18() As Boolean
            Get
                Return CType(Me("mr_18"),Boolean)
            End Get
            Set
                Me("mr_18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_19() As Boolean
            Get
                Return CType(Me("mr_19"),Boolean)
            End Get
            Set
                Me("mr_19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_20() As Boolean
            Get
                Return CType(Me("mr_20"),Boolean)
            End Get
            Set
                Me("mr_20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_21() As Boolean
            Get
                Return CType(Me("mr_21"),Boolean)
            End Get
            Set
                Me("mr_21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_22() As Boolean
            Get
                Return CType(Me("mr_22"),Boolean)
            End Get
            Set
                Me("mr_22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_23() As Boolean
            Get
                Return CType(Me("mr_23"),Boolean)
            End Get
            Set
                Me("mr_23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_24() As Boolean
            Get
                Return CType(Me("mr_24"),Boolean)
            End Get
            Set
                Me("mr_24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_25() As Boolean
            Get
                Return CType(Me("mr_25"),Boolean)
            End Get
            Set
                Me("mr_25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_26() As Boolean
            Get
                Return CType(Me("mr_26"),Boolean)
            End Get
            Set
                Me("mr_26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_27() As Boolean
            Get
                Return CType(Me("mr_27"),Boolean)
            End Get
            Set
                Me("mr_27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_28() As Boolean
            Get
                Return CType(Me("mr_28"),Boolean)
            End Get
            Set
                Me("mr_28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_29() As Boolean
            Get
                Return CType(Me("mr_29"),Boolean)
            End Get
            Set
                Me("mr_29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_30() As Boolean
            Get
                Return CType(Me("mr_30"),Boolean)
            End Get
            Set
                Me("mr_30") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_31() As Boolean
            Get
                Return CType(Me("mr_31"),Boolean)
            End Get
            Set
                Me("mr_31") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_32() As Boolean
            Get
                Return CType(Me("mr_32"),Boolean)
            End Get
            Set
                Me("mr_32") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_33() As Boolean
            Get
                Return CType(Me("mr_33"),Boolean)
            End Get
            Set
                Me("mr_33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_34() As Boolean
            Get
                Return CType(Me("mr_34"),Boolean)
            End Get
            Set
                Me("mr_34") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_35() As Boolean
            Get
                Return CType(Me("mr_35"),Boolean)
            End Get
            Set
                Me("mr_35") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_36() As Boolean
            Get
                Return CType(Me("mr_36"),Boolean)
            End Get
            Set
                Me("mr_36") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_37() As Boolean
            Get
                Return CType(Me("mr_37"),Boolean)
            End Get
            Set
                Me("mr_37") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_38() As Boolean
            Get
                Return CType(Me("mr_38"),Boolean)
            End Get
            Set
                Me("mr_38") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_39() As Boolean
            Get
                Return CType(Me("mr_39"),Boolean)
            End Get
            Set
                Me("mr_39") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_40() As Boolean
            Get
                Return CType(Me("mr_40"),Boolean)
            End Get
            Set
                Me("mr_40") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_41() As Boolean
            Get
                Return CType(Me("mr_41"),Boolean)
            End Get
            Set
                Me("mr_41") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_42() As Boolean
            Get
                Return CType(Me("mr_42"),Boolean)
            End Get
            Set
                Me("mr_42") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_43() As Boolean
            Get
                Return CType(Me("mr_43"),Boolean)
            End Get
            Set
                Me("mr_43") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_44() As Boolean
            Get
                Return CType(Me("mr_44"),Boolean)
            End Get
            Set
                Me("mr_44") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_45() As Boolean
            Get
                Return CType(Me("mr_45"),Boolean)
            End Get
            Set
                Me("mr_45") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_46() As Boolean
            Get
                Return CType(Me("mr_46"),Boolean)
            End Get
            Set
                Me("mr_46") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_47() As Boolean
            Get
                Return CType(Me("mr_47"),Boolean)
            End Get
            Set
                Me("mr_47") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_48() As Boolean
            Get
                Return CType(Me("mr_48"),Boolean)
            End Get
            Set
                Me("mr_48") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_49() As Boolean
            Get
                Return CType(Me("mr_49"),Boolean)
            End Get
            Set
                Me("mr_49") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mr_50() As Boolean
            Get
                Return CType(Me("mr_50"),Boolean)
            End Get
            Set
                Me("mr_50") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_6_prize() As String
            Get
                Return CType(Me("mr_6_prize"),String)
            End Get
            Set
                Me("mr_6_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_7_prize() As String
            Get
                Return CType(Me("mr_7_prize"),String)
            End Get
            Set
                Me("mr_7_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_8_prize() As String
            Get
                Return CType(Me("mr_8_prize"),String)
            End Get
            Set
                Me("mr_8_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_9_prize() As String
            Get
                Return CType(Me("mr_9_prize"),String)
            End Get
            Set
                Me("mr_9_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_10_prize() As String
            Get
                Return CType(Me("mr_10_prize"),String)
            End Get
            Set
                Me("mr_10_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_11_prize() As String
            Get
                Return CType(Me("mr_11_prize"),String)
            End Get
            Set
                Me("mr_11_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_12_prize() As String
            Get
                Return CType(Me("mr_12_prize"),String)
            End Get
            Set
                Me("mr_12_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_13_prize() As String
            Get
                Return CType(Me("mr_13_prize"),String)
            End Get
            Set
                Me("mr_13_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_14_prize() As String
            Get
                Return CType(Me("mr_14_prize"),String)
            End Get
            Set
                Me("mr_14_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_15_prize() As String
            Get
                Return CType(Me("mr_15_prize"),String)
            End Get
            Set
                Me("mr_15_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_16_prize() As String
            Get
                Return CType(Me("mr_16_prize"),String)
            End Get
            Set
                Me("mr_16_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_17_prize() As String
            Get
                Return CType(Me("mr_17_prize"),String)
            End Get
            Set
                Me("mr_17_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_18_prize() As String
            Get
                Return CType(Me("mr_18_prize"),String)
            End Get
            Set
                Me("mr_18_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_19_prize() As String
            Get
                Return CType(Me("mr_19_prize"),String)
            End Get
            Set
                Me("mr_19_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_20_prize() As String
            Get
                Return CType(Me("mr_20_prize"),String)
            End Get
            Set
                Me("mr_20_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_21_prize() As String
            Get
                Return CType(Me("mr_21_prize"),String)
            End Get
            Set
                Me("mr_21_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_22_prize() As String
            Get
                Return CType(Me("mr_22_prize"),String)
            End Get
            Set
                Me("mr_22_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_23_prize() As String
            Get
                Return CType(Me("mr_23_prize"),String)
            End Get
            Set
                Me("mr_23_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_24_prize() As String
            Get
                Return CType(Me("mr_24_prize"),String)
            End Get
            Set
                Me("mr_24_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_25_prize() As String
            Get
                Return CType(Me("mr_25_prize"),String)
            End Get
            Set
                Me("mr_25_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_26_prize() As String
            Get
                Return CType(Me("mr_26_prize"),String)
            End Get
            Set
                Me("mr_26_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_27_prize() As String
            Get
                Return CType(Me("mr_27_prize"),String)
            End Get
            Set
                Me("mr_27_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_28_prize() As String
            Get
                Return CType(Me("mr_28_prize"),String)
            End Get
            Set
                Me("mr_28_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_29_prize() As String
            Get
                Return CType(Me("mr_29_prize"),String)
            End Get
            Set
                Me("mr_29_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_30_prize() As String
            Get
                Return CType(Me("mr_30_prize"),String)
            End Get
            Set
                Me("mr_30_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_31_prize() As String
            Get
                Return CType(Me("mr_31_prize"),String)
            End Get
            Set
                Me("mr_31_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_32_prize() As String
            Get
                Return CType(Me("mr_32_prize"),String)
            End Get
            Set
                Me("mr_32_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_33_prize() As String
            Get
                Return CType(Me("mr_33_prize"),String)
            End Get
            Set
                Me("mr_33_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_34_prize() As String
            Get
                Return CType(Me("mr_34_prize"),String)
            End Get
            Set
                Me("mr_34_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_35_prize() As String
            Get
                Return CType(Me("mr_35_prize"),String)
            End Get
            Set
                Me("mr_35_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_36_prize() As String
            Get
                Return CType(Me("mr_36_prize"),String)
            End Get
            Set
                Me("mr_36_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_37_prize() As String
            Get
                Return CType(Me("mr_37_prize"),String)
            End Get
            Set
                Me("mr_37_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_38_prize() As String
            Get
                Return CType(Me("mr_38_prize"),String)
            End Get
            Set
                Me("mr_38_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_39_prize() As String
            Get
                Return CType(Me("mr_39_prize"),String)
            End Get
            Set
                Me("mr_39_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_40_prize() As String
            Get
                Return CType(Me("mr_40_prize"),String)
            End Get
            Set
                Me("mr_40_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_41_prize() As String
            Get
                Return CType(Me("mr_41_prize"),String)
            End Get
            Set
                Me("mr_41_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_42_prize() As String
            Get
                Return CType(Me("mr_42_prize"),String)
            End Get
            Set
                Me("mr_42_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_43_prize() As String
            Get
                Return CType(Me("mr_43_prize"),String)
            End Get
            Set
                Me("mr_43_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_44_prize() As String
            Get
                Return CType(Me("mr_44_prize"),String)
            End Get
            Set
                Me("mr_44_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_45_prize() As String
            Get
                Return CType(Me("mr_45_prize"),String)
            End Get
            Set
                Me("mr_45_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_46_prize() As String
            Get
                Return CType(Me("mr_46_prize"),String)
            End Get
            Set
                Me("mr_46_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_47_prize() As String
            Get
                Return CType(Me("mr_47_prize"),String)
            End Get
            Set
                Me("mr_47_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_48_prize() As String
            Get
                Return CType(Me("mr_48_prize"),String)
            End Get
            Set
                Me("mr_48_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_49_prize() As String
            Get
                Return CType(Me("mr_49_prize"),String)
            End Get
            Set
                Me("mr_49_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mr_50_prize() As String
            Get
                Return CType(Me("mr_50_prize"),String)
            End Get
            Set
                Me("mr_50_prize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property lms_delay() As Integer
            Get
                Return CType(Me("lms_delay"),Integer)
            End Get
            Set
                Me("lms_delay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property lms_fullscreen() As Boolean
            Get
                Return CType(Me("lms_fullscreen"),Boolean)
            End Get
            Set
                Me("lms_fullscreen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property mr_prizes() As Integer
            Get
                Return CType(Me("mr_prizes"),Integer)
            End Get
            Set
                Me("mr_prizes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property advert_off() As Boolean
            Get
                Return CType(Me("advert_off"),Boolean)
            End Get
            Set
                Me("advert_off") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property show_win() As Boolean
            Get
                Return CType(Me("show_win"),Boolean)
            End Get
            Set
                Me("show_win") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property win_1() As String
            Get
                Return CType(Me("win_1"),String)
            End Get
            Set
                Me("win_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property win_2() As String
            Get
                Return CType(Me("win_2"),String)
            End Get
            Set
                Me("win_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("210")>  _
        Public Property prize_px() As Integer
            Get
                Return CType(Me("prize_px"),Integer)
            End Get
            Set
                Me("prize_px") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property should_upgrade() As Boolean
            Get
                Return CType(Me("should_upgrade"),Boolean)
            End Get
            Set
                Me("should_upgrade") = value
            End Set
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
