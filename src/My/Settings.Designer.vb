Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.8.1.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings 自動保存機能"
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
         Global.System.Configuration.DefaultSettingValueAttribute("見積書")>  _
        Public Property str1() As String
            Get
                Return CType(Me("str1"),String)
            End Get
            Set
                Me("str1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("請求書")>  _
        Public Property str2() As String
            Get
                Return CType(Me("str2"),String)
            End Get
            Set
                Me("str2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("注文書")>  _
        Public Property str3() As String
            Get
                Return CType(Me("str3"),String)
            End Get
            Set
                Me("str3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str4() As String
            Get
                Return CType(Me("str4"),String)
            End Get
            Set
                Me("str4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str5() As String
            Get
                Return CType(Me("str5"),String)
            End Get
            Set
                Me("str5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str6() As String
            Get
                Return CType(Me("str6"),String)
            End Get
            Set
                Me("str6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str7() As String
            Get
                Return CType(Me("str7"),String)
            End Get
            Set
                Me("str7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str8() As String
            Get
                Return CType(Me("str8"),String)
            End Get
            Set
                Me("str8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str9() As String
            Get
                Return CType(Me("str9"),String)
            End Get
            Set
                Me("str9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str10() As String
            Get
                Return CType(Me("str10"),String)
            End Get
            Set
                Me("str10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RadioButton1")>  _
        Public Property SelectRedioBoxName() As String
            Get
                Return CType(Me("SelectRedioBoxName"),String)
            End Get
            Set
                Me("SelectRedioBoxName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("_")>  _
        Public Property Delimiter1() As String
            Get
                Return CType(Me("Delimiter1"),String)
            End Get
            Set
                Me("Delimiter1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("(")>  _
        Public Property Delimiter2() As String
            Get
                Return CType(Me("Delimiter2"),String)
            End Get
            Set
                Me("Delimiter2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(")")>  _
        Public Property Delimiter3() As String
            Get
                Return CType(Me("Delimiter3"),String)
            End Get
            Set
                Me("Delimiter3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("System.Environment.SpecialFolder.Desktop")>  _
        Public Property TargetFolder() As String
            Get
                Return CType(Me("TargetFolder"),String)
            End Get
            Set
                Me("TargetFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NenKeta() As Boolean
            Get
                Return CType(Me("NenKeta"),Boolean)
            End Get
            Set
                Me("NenKeta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MainTop() As Integer
            Get
                Return CType(Me("MainTop"),Integer)
            End Get
            Set
                Me("MainTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MainLeft() As Integer
            Get
                Return CType(Me("MainLeft"),Integer)
            End Get
            Set
                Me("MainLeft") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property QuitFlg() As Boolean
            Get
                Return CType(Me("QuitFlg"),Boolean)
            End Get
            Set
                Me("QuitFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str11() As String
            Get
                Return CType(Me("str11"),String)
            End Get
            Set
                Me("str11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str12() As String
            Get
                Return CType(Me("str12"),String)
            End Get
            Set
                Me("str12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str13() As String
            Get
                Return CType(Me("str13"),String)
            End Get
            Set
                Me("str13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str14() As String
            Get
                Return CType(Me("str14"),String)
            End Get
            Set
                Me("str14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str15() As String
            Get
                Return CType(Me("str15"),String)
            End Get
            Set
                Me("str15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str16() As String
            Get
                Return CType(Me("str16"),String)
            End Get
            Set
                Me("str16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str17() As String
            Get
                Return CType(Me("str17"),String)
            End Get
            Set
                Me("str17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str18() As String
            Get
                Return CType(Me("str18"),String)
            End Get
            Set
                Me("str18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str19() As String
            Get
                Return CType(Me("str19"),String)
            End Get
            Set
                Me("str19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str20() As String
            Get
                Return CType(Me("str20"),String)
            End Get
            Set
                Me("str20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str21() As String
            Get
                Return CType(Me("str21"),String)
            End Get
            Set
                Me("str21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str22() As String
            Get
                Return CType(Me("str22"),String)
            End Get
            Set
                Me("str22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str23() As String
            Get
                Return CType(Me("str23"),String)
            End Get
            Set
                Me("str23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str24() As String
            Get
                Return CType(Me("str24"),String)
            End Get
            Set
                Me("str24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str25() As String
            Get
                Return CType(Me("str25"),String)
            End Get
            Set
                Me("str25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str26() As String
            Get
                Return CType(Me("str26"),String)
            End Get
            Set
                Me("str26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str27() As String
            Get
                Return CType(Me("str27"),String)
            End Get
            Set
                Me("str27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str28() As String
            Get
                Return CType(Me("str28"),String)
            End Get
            Set
                Me("str28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str29() As String
            Get
                Return CType(Me("str29"),String)
            End Get
            Set
                Me("str29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property str30() As String
            Get
                Return CType(Me("str30"),String)
            End Get
            Set
                Me("str30") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Lflg() As Boolean
            Get
                Return CType(Me("Lflg"),Boolean)
            End Get
            Set
                Me("Lflg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BeforeSettingFlg() As Boolean
            Get
                Return CType(Me("BeforeSettingFlg"),Boolean)
            End Get
            Set
                Me("BeforeSettingFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property pdfv_top() As Long
            Get
                Return CType(Me("pdfv_top"),Long)
            End Get
            Set
                Me("pdfv_top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property pdfv_left() As Long
            Get
                Return CType(Me("pdfv_left"),Long)
            End Get
            Set
                Me("pdfv_left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property pdfv_width() As Long
            Get
                Return CType(Me("pdfv_width"),Long)
            End Get
            Set
                Me("pdfv_width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property pdfv_hight() As Long
            Get
                Return CType(Me("pdfv_hight"),Long)
            End Get
            Set
                Me("pdfv_hight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PdfVierFlg() As Boolean
            Get
                Return CType(Me("PdfVierFlg"),Boolean)
            End Get
            Set
                Me("PdfVierFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DatePos() As Boolean
            Get
                Return CType(Me("DatePos"),Boolean)
            End Get
            Set
                Me("DatePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Max_K() As Integer
            Get
                Return CType(Me("Max_K"),Integer)
            End Get
            Set
                Me("Max_K") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property Min_K() As Integer
            Get
                Return CType(Me("Min_K"),Integer)
            End Get
            Set
                Me("Min_K") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property DefKaisuu() As Integer
            Get
                Return CType(Me("DefKaisuu"),Integer)
            End Get
            Set
                Me("DefKaisuu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KaiFormat() As Boolean
            Get
                Return CType(Me("KaiFormat"),Boolean)
            End Get
            Set
                Me("KaiFormat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZenkakuFlg() As Boolean
            Get
                Return CType(Me("ZenkakuFlg"),Boolean)
            End Get
            Set
                Me("ZenkakuFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PdfSelectFlg() As Boolean
            Get
                Return CType(Me("PdfSelectFlg"),Boolean)
            End Get
            Set
                Me("PdfSelectFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("630")>  _
        Public Property MainHeight() As Integer
            Get
                Return CType(Me("MainHeight"),Integer)
            End Get
            Set
                Me("MainHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg1() As Boolean
            Get
                Return CType(Me("PathStrFlg1"),Boolean)
            End Get
            Set
                Me("PathStrFlg1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg2() As Boolean
            Get
                Return CType(Me("PathStrFlg2"),Boolean)
            End Get
            Set
                Me("PathStrFlg2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg3() As Boolean
            Get
                Return CType(Me("PathStrFlg3"),Boolean)
            End Get
            Set
                Me("PathStrFlg3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg4() As Boolean
            Get
                Return CType(Me("PathStrFlg4"),Boolean)
            End Get
            Set
                Me("PathStrFlg4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg5() As Boolean
            Get
                Return CType(Me("PathStrFlg5"),Boolean)
            End Get
            Set
                Me("PathStrFlg5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg6() As Boolean
            Get
                Return CType(Me("PathStrFlg6"),Boolean)
            End Get
            Set
                Me("PathStrFlg6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg7() As Boolean
            Get
                Return CType(Me("PathStrFlg7"),Boolean)
            End Get
            Set
                Me("PathStrFlg7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg8() As Boolean
            Get
                Return CType(Me("PathStrFlg8"),Boolean)
            End Get
            Set
                Me("PathStrFlg8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg9() As Boolean
            Get
                Return CType(Me("PathStrFlg9"),Boolean)
            End Get
            Set
                Me("PathStrFlg9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PathStrFlg10() As Boolean
            Get
                Return CType(Me("PathStrFlg10"),Boolean)
            End Get
            Set
                Me("PathStrFlg10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr1() As String
            Get
                Return CType(Me("PathStr1"),String)
            End Get
            Set
                Me("PathStr1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr2() As String
            Get
                Return CType(Me("PathStr2"),String)
            End Get
            Set
                Me("PathStr2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr3() As String
            Get
                Return CType(Me("PathStr3"),String)
            End Get
            Set
                Me("PathStr3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr4() As String
            Get
                Return CType(Me("PathStr4"),String)
            End Get
            Set
                Me("PathStr4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr5() As String
            Get
                Return CType(Me("PathStr5"),String)
            End Get
            Set
                Me("PathStr5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr6() As String
            Get
                Return CType(Me("PathStr6"),String)
            End Get
            Set
                Me("PathStr6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr7() As String
            Get
                Return CType(Me("PathStr7"),String)
            End Get
            Set
                Me("PathStr7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr8() As String
            Get
                Return CType(Me("PathStr8"),String)
            End Get
            Set
                Me("PathStr8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr9() As String
            Get
                Return CType(Me("PathStr9"),String)
            End Get
            Set
                Me("PathStr9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathStr10() As String
            Get
                Return CType(Me("PathStr10"),String)
            End Get
            Set
                Me("PathStr10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReNameFlg() As Boolean
            Get
                Return CType(Me("ReNameFlg"),Boolean)
            End Get
            Set
                Me("ReNameFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveFolderSetFlg() As Boolean
            Get
                Return CType(Me("SaveFolderSetFlg"),Boolean)
            End Get
            Set
                Me("SaveFolderSetFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("System.Environment.SpecialFolder.Desktop")>  _
        Public Property SaveDefFolder() As String
            Get
                Return CType(Me("SaveDefFolder"),String)
            End Get
            Set
                Me("SaveDefFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder1() As String
            Get
                Return CType(Me("CreateSubForder1"),String)
            End Get
            Set
                Me("CreateSubForder1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder2() As String
            Get
                Return CType(Me("CreateSubForder2"),String)
            End Get
            Set
                Me("CreateSubForder2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder3() As String
            Get
                Return CType(Me("CreateSubForder3"),String)
            End Get
            Set
                Me("CreateSubForder3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder4() As String
            Get
                Return CType(Me("CreateSubForder4"),String)
            End Get
            Set
                Me("CreateSubForder4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder5() As String
            Get
                Return CType(Me("CreateSubForder5"),String)
            End Get
            Set
                Me("CreateSubForder5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder6() As String
            Get
                Return CType(Me("CreateSubForder6"),String)
            End Get
            Set
                Me("CreateSubForder6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder7() As String
            Get
                Return CType(Me("CreateSubForder7"),String)
            End Get
            Set
                Me("CreateSubForder7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder8() As String
            Get
                Return CType(Me("CreateSubForder8"),String)
            End Get
            Set
                Me("CreateSubForder8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder9() As String
            Get
                Return CType(Me("CreateSubForder9"),String)
            End Get
            Set
                Me("CreateSubForder9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CreateSubForder10() As String
            Get
                Return CType(Me("CreateSubForder10"),String)
            End Get
            Set
                Me("CreateSubForder10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CreateSubFolderDateFlg() As Boolean
            Get
                Return CType(Me("CreateSubFolderDateFlg"),Boolean)
            End Get
            Set
                Me("CreateSubFolderDateFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CreateSubFolderFlg() As Boolean
            Get
                Return CType(Me("CreateSubFolderFlg"),Boolean)
            End Get
            Set
                Me("CreateSubFolderFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property Log_DateWidth() As Long
            Get
                Return CType(Me("Log_DateWidth"),Long)
            End Get
            Set
                Me("Log_DateWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property Log_TimeWidth() As Long
            Get
                Return CType(Me("Log_TimeWidth"),Long)
            End Get
            Set
                Me("Log_TimeWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property Log_TypeWidth() As Long
            Get
                Return CType(Me("Log_TypeWidth"),Long)
            End Get
            Set
                Me("Log_TypeWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property Log_ContentsWidth() As Long
            Get
                Return CType(Me("Log_ContentsWidth"),Long)
            End Get
            Set
                Me("Log_ContentsWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property LogF_Top() As Long
            Get
                Return CType(Me("LogF_Top"),Long)
            End Get
            Set
                Me("LogF_Top") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property LogF_Left() As Long
            Get
                Return CType(Me("LogF_Left"),Long)
            End Get
            Set
                Me("LogF_Left") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("520")>  _
        Public Property LogF_Width() As Long
            Get
                Return CType(Me("LogF_Width"),Long)
            End Get
            Set
                Me("LogF_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("360")>  _
        Public Property LogF_Height() As Long
            Get
                Return CType(Me("LogF_Height"),Long)
            End Get
            Set
                Me("LogF_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("old")>  _
        Public Property OldFolderName() As String
            Get
                Return CType(Me("OldFolderName"),String)
            End Get
            Set
                Me("OldFolderName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OldFolderFlg() As Boolean
            Get
                Return CType(Me("OldFolderFlg"),Boolean)
            End Get
            Set
                Me("OldFolderFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("296")>  _
        Public Property RirekiF_Hight() As Integer
            Get
                Return CType(Me("RirekiF_Hight"),Integer)
            End Get
            Set
                Me("RirekiF_Hight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("430")>  _
        Public Property RirekiF_Width() As Integer
            Get
                Return CType(Me("RirekiF_Width"),Integer)
            End Get
            Set
                Me("RirekiF_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki1() As String
            Get
                Return CType(Me("Rireki1"),String)
            End Get
            Set
                Me("Rireki1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki2() As String
            Get
                Return CType(Me("Rireki2"),String)
            End Get
            Set
                Me("Rireki2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki3() As String
            Get
                Return CType(Me("Rireki3"),String)
            End Get
            Set
                Me("Rireki3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki4() As String
            Get
                Return CType(Me("Rireki4"),String)
            End Get
            Set
                Me("Rireki4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki5() As String
            Get
                Return CType(Me("Rireki5"),String)
            End Get
            Set
                Me("Rireki5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki6() As String
            Get
                Return CType(Me("Rireki6"),String)
            End Get
            Set
                Me("Rireki6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki7() As String
            Get
                Return CType(Me("Rireki7"),String)
            End Get
            Set
                Me("Rireki7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki8() As String
            Get
                Return CType(Me("Rireki8"),String)
            End Get
            Set
                Me("Rireki8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki9() As String
            Get
                Return CType(Me("Rireki9"),String)
            End Get
            Set
                Me("Rireki9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rireki10() As String
            Get
                Return CType(Me("Rireki10"),String)
            End Get
            Set
                Me("Rireki10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property UseCount() As Long
            Get
                Return CType(Me("UseCount"),Long)
            End Get
            Set
                Me("UseCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property StateDef() As Integer
            Get
                Return CType(Me("StateDef"),Integer)
            End Get
            Set
                Me("StateDef") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State1() As Integer
            Get
                Return CType(Me("State1"),Integer)
            End Get
            Set
                Me("State1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State2() As Integer
            Get
                Return CType(Me("State2"),Integer)
            End Get
            Set
                Me("State2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State3() As Integer
            Get
                Return CType(Me("State3"),Integer)
            End Get
            Set
                Me("State3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State4() As Integer
            Get
                Return CType(Me("State4"),Integer)
            End Get
            Set
                Me("State4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State5() As Integer
            Get
                Return CType(Me("State5"),Integer)
            End Get
            Set
                Me("State5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State6() As Integer
            Get
                Return CType(Me("State6"),Integer)
            End Get
            Set
                Me("State6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State7() As Integer
            Get
                Return CType(Me("State7"),Integer)
            End Get
            Set
                Me("State7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State8() As Integer
            Get
                Return CType(Me("State8"),Integer)
            End Get
            Set
                Me("State8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State9() As Integer
            Get
                Return CType(Me("State9"),Integer)
            End Get
            Set
                Me("State9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State10() As Integer
            Get
                Return CType(Me("State10"),Integer)
            End Get
            Set
                Me("State10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State11() As Integer
            Get
                Return CType(Me("State11"),Integer)
            End Get
            Set
                Me("State11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State12() As Integer
            Get
                Return CType(Me("State12"),Integer)
            End Get
            Set
                Me("State12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State13() As Integer
            Get
                Return CType(Me("State13"),Integer)
            End Get
            Set
                Me("State13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State14() As Integer
            Get
                Return CType(Me("State14"),Integer)
            End Get
            Set
                Me("State14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State15() As Integer
            Get
                Return CType(Me("State15"),Integer)
            End Get
            Set
                Me("State15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State16() As Integer
            Get
                Return CType(Me("State16"),Integer)
            End Get
            Set
                Me("State16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State17() As Integer
            Get
                Return CType(Me("State17"),Integer)
            End Get
            Set
                Me("State17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State18() As Integer
            Get
                Return CType(Me("State18"),Integer)
            End Get
            Set
                Me("State18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State19() As Integer
            Get
                Return CType(Me("State19"),Integer)
            End Get
            Set
                Me("State19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State20() As Integer
            Get
                Return CType(Me("State20"),Integer)
            End Get
            Set
                Me("State20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State21() As Integer
            Get
                Return CType(Me("State21"),Integer)
            End Get
            Set
                Me("State21") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State22() As Integer
            Get
                Return CType(Me("State22"),Integer)
            End Get
            Set
                Me("State22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State23() As Integer
            Get
                Return CType(Me("State23"),Integer)
            End Get
            Set
                Me("State23") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State24() As Integer
            Get
                Return CType(Me("State24"),Integer)
            End Get
            Set
                Me("State24") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State25() As Integer
            Get
                Return CType(Me("State25"),Integer)
            End Get
            Set
                Me("State25") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State26() As Integer
            Get
                Return CType(Me("State26"),Integer)
            End Get
            Set
                Me("State26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State27() As Integer
            Get
                Return CType(Me("State27"),Integer)
            End Get
            Set
                Me("State27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State28() As Integer
            Get
                Return CType(Me("State28"),Integer)
            End Get
            Set
                Me("State28") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State29() As Integer
            Get
                Return CType(Me("State29"),Integer)
            End Get
            Set
                Me("State29") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property State30() As Integer
            Get
                Return CType(Me("State30"),Integer)
            End Get
            Set
                Me("State30") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SubfolderDateFlg() As Boolean
            Get
                Return CType(Me("SubfolderDateFlg"),Boolean)
            End Get
            Set
                Me("SubfolderDateFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CstrBefore() As String
            Get
                Return CType(Me("CstrBefore"),String)
            End Get
            Set
                Me("CstrBefore") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CstrAfter() As String
            Get
                Return CType(Me("CstrAfter"),String)
            End Get
            Set
                Me("CstrAfter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CstrCoutUp() As Boolean
            Get
                Return CType(Me("CstrCoutUp"),Boolean)
            End Get
            Set
                Me("CstrCoutUp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CstrCount() As Long
            Get
                Return CType(Me("CstrCount"),Long)
            End Get
            Set
                Me("CstrCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CstrCountFlg() As Boolean
            Get
                Return CType(Me("CstrCountFlg"),Boolean)
            End Get
            Set
                Me("CstrCountFlg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateDefBak() As Object
            Get
                Return Me("StateDefBak")
            End Get
            Set
                Me("StateDefBak") = value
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
        Friend ReadOnly Property Settings() As Global.FileReName.My.MySettings
            Get
                Return Global.FileReName.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
