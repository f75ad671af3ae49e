Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_DataSrcCH1() As Short
            Get
                Return CType(Me("HMon_DataSrcCH1"),Short)
            End Get
            Set
                Me("HMon_DataSrcCH1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property MDI_Left() As Integer
            Get
                Return CType(Me("MDI_Left"),Integer)
            End Get
            Set
                Me("MDI_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property MDI_Top() As Integer
            Get
                Return CType(Me("MDI_Top"),Integer)
            End Get
            Set
                Me("MDI_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("900")>  _
        Public Property MDI_Width() As Integer
            Get
                Return CType(Me("MDI_Width"),Integer)
            End Get
            Set
                Me("MDI_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property MDI_Height() As Integer
            Get
                Return CType(Me("MDI_Height"),Integer)
            End Get
            Set
                Me("MDI_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Mon2_Left() As Integer
            Get
                Return CType(Me("Mon2_Left"),Integer)
            End Get
            Set
                Me("Mon2_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Mon2_Top() As Integer
            Get
                Return CType(Me("Mon2_Top"),Integer)
            End Get
            Set
                Me("Mon2_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CommComm_Left() As Integer
            Get
                Return CType(Me("CommComm_Left"),Integer)
            End Get
            Set
                Me("CommComm_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CommComm_Top() As Integer
            Get
                Return CType(Me("CommComm_Top"),Integer)
            End Get
            Set
                Me("CommComm_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_Left() As Integer
            Get
                Return CType(Me("HMon_Left"),Integer)
            End Get
            Set
                Me("HMon_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_Top() As Integer
            Get
                Return CType(Me("HMon_Top"),Integer)
            End Get
            Set
                Me("HMon_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property HMon_Width() As Integer
            Get
                Return CType(Me("HMon_Width"),Integer)
            End Get
            Set
                Me("HMon_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("520")>  _
        Public Property HMon_Height() As Integer
            Get
                Return CType(Me("HMon_Height"),Integer)
            End Get
            Set
                Me("HMon_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmUser_Left() As Integer
            Get
                Return CType(Me("PrmUser_Left"),Integer)
            End Get
            Set
                Me("PrmUser_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmUser_Top() As Integer
            Get
                Return CType(Me("PrmUser_Top"),Integer)
            End Get
            Set
                Me("PrmUser_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TblWrit_Left() As Integer
            Get
                Return CType(Me("TblWrit_Left"),Integer)
            End Get
            Set
                Me("TblWrit_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TblWrit_Top() As Integer
            Get
                Return CType(Me("TblWrit_Top"),Integer)
            End Get
            Set
                Me("TblWrit_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1155")>  _
        Public Property TblWrit_Width() As Integer
            Get
                Return CType(Me("TblWrit_Width"),Integer)
            End Get
            Set
                Me("TblWrit_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("510")>  _
        Public Property TblWrit_Height() As Integer
            Get
                Return CType(Me("TblWrit_Height"),Integer)
            End Get
            Set
                Me("TblWrit_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Alarm_Left() As Integer
            Get
                Return CType(Me("Alarm_Left"),Integer)
            End Get
            Set
                Me("Alarm_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Alarm_Top() As Integer
            Get
                Return CType(Me("Alarm_Top"),Integer)
            End Get
            Set
                Me("Alarm_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property Language() As Short
            Get
                Return CType(Me("Language"),Short)
            End Get
            Set
                Me("Language") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MainPanel_SelectCOM() As Integer
            Get
                Return CType(Me("MainPanel_SelectCOM"),Integer)
            End Get
            Set
                Me("MainPanel_SelectCOM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MainPanel_SelectBaudRate() As Integer
            Get
                Return CType(Me("MainPanel_SelectBaudRate"),Integer)
            End Get
            Set
                Me("MainPanel_SelectBaudRate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SuperStart() As Boolean
            Get
                Return CType(Me("SuperStart"),Boolean)
            End Get
            Set
                Me("SuperStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmSystem_Left() As Integer
            Get
                Return CType(Me("PrmSystem_Left"),Integer)
            End Get
            Set
                Me("PrmSystem_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmSystem_Top() As Integer
            Get
                Return CType(Me("PrmSystem_Top"),Integer)
            End Get
            Set
                Me("PrmSystem_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmHosei_Left() As Integer
            Get
                Return CType(Me("PrmHosei_Left"),Integer)
            End Get
            Set
                Me("PrmHosei_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmHosei_Top() As Integer
            Get
                Return CType(Me("PrmHosei_Top"),Integer)
            End Get
            Set
                Me("PrmHosei_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("535")>  _
        Public Property CommComm_Width() As Integer
            Get
                Return CType(Me("CommComm_Width"),Integer)
            End Get
            Set
                Me("CommComm_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_TrgSrc() As Integer
            Get
                Return CType(Me("HMon_TrgSrc"),Integer)
            End Get
            Set
                Me("HMon_TrgSrc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_TrgSlope() As UShort
            Get
                Return CType(Me("HMon_TrgSlope"),UShort)
            End Get
            Set
                Me("HMon_TrgSlope") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("128")>  _
        Public Property HMon_TrgPosition() As Short
            Get
                Return CType(Me("HMon_TrgPosition"),Short)
            End Get
            Set
                Me("HMon_TrgPosition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_ZeroCH1() As Short
            Get
                Return CType(Me("HMon_ZeroCH1"),Short)
            End Get
            Set
                Me("HMon_ZeroCH1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_ZeroCH2() As Short
            Get
                Return CType(Me("HMon_ZeroCH2"),Short)
            End Get
            Set
                Me("HMon_ZeroCH2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_LogicSrc() As Integer
            Get
                Return CType(Me("HMon_LogicSrc"),Integer)
            End Get
            Set
                Me("HMon_LogicSrc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_DataSrcCH2() As Short
            Get
                Return CType(Me("HMon_DataSrcCH2"),Short)
            End Get
            Set
                Me("HMon_DataSrcCH2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_VertResoCH1() As Short
            Get
                Return CType(Me("HMon_VertResoCH1"),Short)
            End Get
            Set
                Me("HMon_VertResoCH1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_VertResoCH2() As Short
            Get
                Return CType(Me("HMon_VertResoCH2"),Short)
            End Get
            Set
                Me("HMon_VertResoCH2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property HMon_HorizReso() As Short
            Get
                Return CType(Me("HMon_HorizReso"),Short)
            End Get
            Set
                Me("HMon_HorizReso") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_OffsetCH1() As Decimal
            Get
                Return CType(Me("HMon_OffsetCH1"),Decimal)
            End Get
            Set
                Me("HMon_OffsetCH1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_OffsetCH2() As Decimal
            Get
                Return CType(Me("HMon_OffsetCH2"),Decimal)
            End Get
            Set
                Me("HMon_OffsetCH2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_OffsetHoriz() As Decimal
            Get
                Return CType(Me("HMon_OffsetHoriz"),Decimal)
            End Get
            Set
                Me("HMon_OffsetHoriz") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_TrgLevel() As Decimal
            Get
                Return CType(Me("HMon_TrgLevel"),Decimal)
            End Get
            Set
                Me("HMon_TrgLevel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HMon_CursorVisible() As Boolean
            Get
                Return CType(Me("HMon_CursorVisible"),Boolean)
            End Get
            Set
                Me("HMon_CursorVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_CursorPosA() As Double
            Get
                Return CType(Me("HMon_CursorPosA"),Double)
            End Get
            Set
                Me("HMon_CursorPosA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HMon_CursorPosB() As Double
            Get
                Return CType(Me("HMon_CursorPosB"),Double)
            End Get
            Set
                Me("HMon_CursorPosB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("780")>  _
        Public Property PrmUser_Width() As Integer
            Get
                Return CType(Me("PrmUser_Width"),Integer)
            End Get
            Set
                Me("PrmUser_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property PrmUser_Height() As Integer
            Get
                Return CType(Me("PrmUser_Height"),Integer)
            End Get
            Set
                Me("PrmUser_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MainPanel_Auto_Connect() As Boolean
            Get
                Return CType(Me("MainPanel_Auto_Connect"),Boolean)
            End Get
            Set
                Me("MainPanel_Auto_Connect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InitialDirectory() As String
            Get
                Return CType(Me("InitialDirectory"),String)
            End Get
            Set
                Me("InitialDirectory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrmHosei_Visible() As Boolean
            Get
                Return CType(Me("PrmHosei_Visible"),Boolean)
            End Get
            Set
                Me("PrmHosei_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Alarm_Visible() As Boolean
            Get
                Return CType(Me("Alarm_Visible"),Boolean)
            End Get
            Set
                Me("Alarm_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CommComm_Visible() As Boolean
            Get
                Return CType(Me("CommComm_Visible"),Boolean)
            End Get
            Set
                Me("CommComm_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HMon_Visible() As Boolean
            Get
                Return CType(Me("HMon_Visible"),Boolean)
            End Get
            Set
                Me("HMon_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MDI_Visible() As Boolean
            Get
                Return CType(Me("MDI_Visible"),Boolean)
            End Get
            Set
                Me("MDI_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Mon2_Visible() As Boolean
            Get
                Return CType(Me("Mon2_Visible"),Boolean)
            End Get
            Set
                Me("Mon2_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrmSystem_Visible() As Boolean
            Get
                Return CType(Me("PrmSystem_Visible"),Boolean)
            End Get
            Set
                Me("PrmSystem_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrmUser_Visible() As Boolean
            Get
                Return CType(Me("PrmUser_Visible"),Boolean)
            End Get
            Set
                Me("PrmUser_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TblWrit_Visible() As Boolean
            Get
                Return CType(Me("TblWrit_Visible"),Boolean)
            End Get
            Set
                Me("TblWrit_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmMotor_Left() As Integer
            Get
                Return CType(Me("PrmMotor_Left"),Integer)
            End Get
            Set
                Me("PrmMotor_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrmMotor_Top() As Integer
            Get
                Return CType(Me("PrmMotor_Top"),Integer)
            End Get
            Set
                Me("PrmMotor_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrmMotor_Visible() As Boolean
            Get
                Return CType(Me("PrmMotor_Visible"),Boolean)
            End Get
            Set
                Me("PrmMotor_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("470")>  _
        Public Property CommComm_Height() As Integer
            Get
                Return CType(Me("CommComm_Height"),Integer)
            End Get
            Set
                Me("CommComm_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("430")>  _
        Public Property PrmMotor_Height() As Integer
            Get
                Return CType(Me("PrmMotor_Height"),Integer)
            End Get
            Set
                Me("PrmMotor_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("596")>  _
        Public Property PrmMotor_Width() As Integer
            Get
                Return CType(Me("PrmMotor_Width"),Integer)
            End Get
            Set
                Me("PrmMotor_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property PrmSystem_Height() As Integer
            Get
                Return CType(Me("PrmSystem_Height"),Integer)
            End Get
            Set
                Me("PrmSystem_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("471")>  _
        Public Property PrmSystem_Width() As Integer
            Get
                Return CType(Me("PrmSystem_Width"),Integer)
            End Get
            Set
                Me("PrmSystem_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SuperStart_Fixed() As Boolean
            Get
                Return CType(Me("SuperStart_Fixed"),Boolean)
            End Get
            Set
                Me("SuperStart_Fixed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("350")>  _
        Public Property PrmHosei_Width() As Integer
            Get
                Return CType(Me("PrmHosei_Width"),Integer)
            End Get
            Set
                Me("PrmHosei_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("322")>  _
        Public Property PrmHosei_Height() As Integer
            Get
                Return CType(Me("PrmHosei_Height"),Integer)
            End Get
            Set
                Me("PrmHosei_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property MDI_WndState() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("MDI_WndState"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("MDI_WndState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Tuning_Left() As Integer
            Get
                Return CType(Me("Tuning_Left"),Integer)
            End Get
            Set
                Me("Tuning_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Tuning_Top() As Integer
            Get
                Return CType(Me("Tuning_Top"),Integer)
            End Get
            Set
                Me("Tuning_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Tuning_Visible() As Boolean
            Get
                Return CType(Me("Tuning_Visible"),Boolean)
            End Get
            Set
                Me("Tuning_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("service@drive-vendor.example")>  _
        Public Property MailAddress_To() As String
            Get
                Return CType(Me("MailAddress_To"),String)
            End Get
            Set
                Me("MailAddress_To") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MailAddress_CC1() As String
            Get
                Return CType(Me("MailAddress_CC1"),String)
            End Get
            Set
                Me("MailAddress_CC1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MailAddress_CC2() As String
            Get
                Return CType(Me("MailAddress_CC2"),String)
            End Get
            Set
                Me("MailAddress_CC2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property CommWait_Recv() As Integer
            Get
                Return CType(Me("CommWait_Recv"),Integer)
            End Get
            Set
                Me("CommWait_Recv") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CommWait_Send() As Integer
            Get
                Return CType(Me("CommWait_Send"),Integer)
            End Get
            Set
                Me("CommWait_Send") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PCSET_Fg() As Boolean
            Get
                Return CType(Me("PCSET_Fg"),Boolean)
            End Get
            Set
                Me("PCSET_Fg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property CommWait_Axdet() As Integer
            Get
                Return CType(Me("CommWait_Axdet"),Integer)
            End Get
            Set
                Me("CommWait_Axdet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoPrmRead_Fg() As Boolean
            Get
                Return CType(Me("AutoPrmRead_Fg"),Boolean)
            End Get
            Set
                Me("AutoPrmRead_Fg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property MainPanel_PortSelect() As Integer
            Get
                Return CType(Me("MainPanel_PortSelect"),Integer)
            End Get
            Set
                Me("MainPanel_PortSelect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Inspect_Left() As Integer
            Get
                Return CType(Me("Inspect_Left"),Integer)
            End Get
            Set
                Me("Inspect_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Inspect_Top() As Integer
            Get
                Return CType(Me("Inspect_Top"),Integer)
            End Get
            Set
                Me("Inspect_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Inspect_Visible() As Boolean
            Get
                Return CType(Me("Inspect_Visible"),Boolean)
            End Get
            Set
                Me("Inspect_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Inspect_DrvType() As Integer
            Get
                Return CType(Me("Inspect_DrvType"),Integer)
            End Get
            Set
                Me("Inspect_DrvType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_02_iprm() As String
            Get
                Return CType(Me("Inspect_02_iprm"),String)
            End Get
            Set
                Me("Inspect_02_iprm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_02_itbl() As String
            Get
                Return CType(Me("Inspect_02_itbl"),String)
            End Get
            Set
                Me("Inspect_02_itbl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_02_mprm() As String
            Get
                Return CType(Me("Inspect_02_mprm"),String)
            End Get
            Set
                Me("Inspect_02_mprm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_02_def_prm() As String
            Get
                Return CType(Me("Inspect_02_def_prm"),String)
            End Get
            Set
                Me("Inspect_02_def_prm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_02_def_tbl() As String
            Get
                Return CType(Me("Inspect_02_def_tbl"),String)
            End Get
            Set
                Me("Inspect_02_def_tbl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_05_iprm() As String
            Get
                Return CType(Me("Inspect_05_iprm"),String)
            End Get
            Set
                Me("Inspect_05_iprm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_05_itbl() As String
            Get
                Return CType(Me("Inspect_05_itbl"),String)
            End Get
            Set
                Me("Inspect_05_itbl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_05_mprm() As String
            Get
                Return CType(Me("Inspect_05_mprm"),String)
            End Get
            Set
                Me("Inspect_05_mprm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_05_def_prm() As String
            Get
                Return CType(Me("Inspect_05_def_prm"),String)
            End Get
            Set
                Me("Inspect_05_def_prm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Inspect_05_def_tbl() As String
            Get
                Return CType(Me("Inspect_05_def_tbl"),String)
            End Get
            Set
                Me("Inspect_05_def_tbl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TrqRsch_Left() As Integer
            Get
                Return CType(Me("TrqRsch_Left"),Integer)
            End Get
            Set
                Me("TrqRsch_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TrqRsch_Top() As Integer
            Get
                Return CType(Me("TrqRsch_Top"),Integer)
            End Get
            Set
                Me("TrqRsch_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TrqRsch_Visible() As Boolean
            Get
                Return CType(Me("TrqRsch_Visible"),Boolean)
            End Get
            Set
                Me("TrqRsch_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("380")>  _
        Public Property TrqRsch_Height() As Integer
            Get
                Return CType(Me("TrqRsch_Height"),Integer)
            End Get
            Set
                Me("TrqRsch_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property TrqRsch_Width() As Integer
            Get
                Return CType(Me("TrqRsch_Width"),Integer)
            End Get
            Set
                Me("TrqRsch_Width") = value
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
        Friend ReadOnly Property Settings() As Global.Si3Wave.My.MySettings
            Get
                Return Global.Si3Wave.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
