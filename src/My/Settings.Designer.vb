Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""|DataDirectory|\Nature Diary Database.mdb""")>  _
        Public ReadOnly Property Nature_Diary_DatabaseConnectionString() As String
            Get
                Return CType(Me("Nature_Diary_DatabaseConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS;AttachDbFilename=""|DataDirectory|\Nature Diary Database.md"& _ 
            "f"";Integrated Security=True;Connect Timeout=30;User Instance=True")>  _
        Public ReadOnly Property Nature_Diary_DatabaseConnectionString1() As String
            Get
                Return CType(Me("Nature_Diary_DatabaseConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")>  _
        Public Property Image1SizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("Image1SizeMode"),Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set
                Me("Image1SizeMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")>  _
        Public Property Image2SizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("Image2SizeMode"),Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set
                Me("Image2SizeMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RemoveImageBox() As Boolean
            Get
                Return CType(Me("RemoveImageBox"),Boolean)
            End Get
            Set
                Me("RemoveImageBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("314, 377")>  _
        Public Property MakeBigger() As Global.System.Drawing.Size
            Get
                Return CType(Me("MakeBigger"),Global.System.Drawing.Size)
            End Get
            Set
                Me("MakeBigger") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("User Defined 1:")>  _
        Public Property DefineLabel1Text() As String
            Get
                Return CType(Me("DefineLabel1Text"),String)
            End Get
            Set
                Me("DefineLabel1Text") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("User Defined 2:")>  _
        Public Property DefineLabel2Text() As String
            Get
                Return CType(Me("DefineLabel2Text"),String)
            End Get
            Set
                Me("DefineLabel2Text") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HideForSimpleView() As Boolean
            Get
                Return CType(Me("HideForSimpleView"),Boolean)
            End Get
            Set
                Me("HideForSimpleView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("587, 44")>  _
        Public Property LocationForSimple() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationForSimple"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationForSimple") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("629, 43")>  _
        Public Property LocationSimpleCombobox1() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleCombobox1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleCombobox1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("869, 45")>  _
        Public Property LocationSimplePersonalFirstLabel() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimplePersonalFirstLabel"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimplePersonalFirstLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("948, 42")>  _
        Public Property LocationSimpleSpare4combobox() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleSpare4combobox"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleSpare4combobox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1057, 28")>  _
        Public Property LocationSimpleButton1() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleButton1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleButton1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("64, 167")>  _
        Public Property LocationSimpleNotesTextBox() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleNotesTextBox"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleNotesTextBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20, 167")>  _
        Public Property LocationSimpleNotesLabel() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleNotesLabel"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleNotesLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1092, 578")>  _
        Public Property LayoutSimpleForm1Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("LayoutSimpleForm1Size"),Global.System.Drawing.Size)
            End Get
            Set
                Me("LayoutSimpleForm1Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("63, 91")>  _
        Public Property LocationSimpleCombobox2() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleCombobox2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleCombobox2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7, 91")>  _
        Public Property LocationSimpleLabel2() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleLabel2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleLabel2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("531, 87")>  _
        Public Property LocationSimpleButton2() As Global.System.Drawing.Point
            Get
                Return CType(Me("LocationSimpleButton2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LocationSimpleButton2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCSound() As Integer
            Get
                Return CType(Me("CCSound"),Integer)
            End Get
            Set
                Me("CCSound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCSwitch() As Integer
            Get
                Return CType(Me("CCSwitch"),Integer)
            End Get
            Set
                Me("CCSwitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCRecordAtFive() As Integer
            Get
                Return CType(Me("CCRecordAtFive"),Integer)
            End Get
            Set
                Me("CCRecordAtFive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCRecordAtTwenty() As Integer
            Get
                Return CType(Me("CCRecordAtTwenty"),Integer)
            End Get
            Set
                Me("CCRecordAtTwenty") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCRecordAtThirty() As Integer
            Get
                Return CType(Me("CCRecordAtThirty"),Integer)
            End Get
            Set
                Me("CCRecordAtThirty") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("on")>  _
        Public Property Webresponse() As String
            Get
                Return CType(Me("Webresponse"),String)
            End Get
            Set
                Me("Webresponse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCV() As Integer
            Get
                Return CType(Me("CCV"),Integer)
            End Get
            Set
                Me("CCV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCH() As Integer
            Get
                Return CType(Me("CCH"),Integer)
            End Get
            Set
                Me("CCH") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CCW() As String
            Get
                Return CType(Me("CCW"),String)
            End Get
            Set
                Me("CCW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CCDC() As Integer
            Get
                Return CType(Me("CCDC"),Integer)
            End Get
            Set
                Me("CCDC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Webpage1() As String
            Get
                Return CType(Me("Webpage1"),String)
            End Get
            Set
                Me("Webpage1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Webpage2() As String
            Get
                Return CType(Me("Webpage2"),String)
            End Get
            Set
                Me("Webpage2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Webpage3() As String
            Get
                Return CType(Me("Webpage3"),String)
            End Get
            Set
                Me("Webpage3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Webpage4() As String
            Get
                Return CType(Me("Webpage4"),String)
            End Get
            Set
                Me("Webpage4") = value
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
        Friend ReadOnly Property Settings() As Global.Nature_Diary_V2005.My.MySettings
            Get
                Return Global.Nature_Diary_V2005.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
