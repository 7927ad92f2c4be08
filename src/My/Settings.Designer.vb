Option Strict On
Option Explicit On


Namespace My
	
	<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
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
		 Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\calcul_mental_201"& _ 
		 "0-10-24.mdb")>  _
		Public ReadOnly Property calcul_mental_2010_10_24ConnectionString() As String
			Get
				Return CType(Me("calcul_mental_2010_10_24ConnectionString"),String)
			End Get
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("Multiplications")>  _
		Public Property Operation() As String
			Get
				Return CType(Me("Operation"),String)
			End Get
			Set
				Me("Operation") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("1,2,3,4,5,6,7,8,9,10")>  _
		Public Property Tables() As String
			Get
				Return CType(Me("Tables"),String)
			End Get
			Set
				Me("Tables") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
		Public Property Manuel() As Boolean
			Get
				Return CType(Me("Manuel"),Boolean)
			End Get
			Set
				Me("Manuel") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
		Public Property QuestionSpeed() As Integer
			Get
				Return CType(Me("QuestionSpeed"),Integer)
			End Get
			Set
				Me("QuestionSpeed") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
		Public Property Amplitude() As Integer
			Get
				Return CType(Me("Amplitude"),Integer)
			End Get
			Set
				Me("Amplitude") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
		Public Property Son() As Boolean
			Get
				Return CType(Me("Son"),Boolean)
			End Get
			Set
				Me("Son") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
		Public Property FeedbackDelay() As Integer
			Get
				Return CType(Me("FeedbackDelay"),Integer)
			End Get
			Set
				Me("FeedbackDelay") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
		Public Property Aleatoire() As Boolean
			Get
				Return CType(Me("Aleatoire"),Boolean)
			End Get
			Set
				Me("Aleatoire") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("Jamais")>  _
		Public Property ReversedQuestion() As String
			Get
				Return CType(Me("ReversedQuestion"),String)
			End Get
			Set
				Me("ReversedQuestion") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("Standard")>  _
		Public Property Variantes() As String
			Get
				Return CType(Me("Variantes"),String)
			End Get
			Set
				Me("Variantes") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
		Public Property Note() As Boolean
			Get
				Return CType(Me("Note"),Boolean)
			End Get
			Set
				Me("Note") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
		Public Property Limited() As Boolean
			Get
				Return CType(Me("Limited"),Boolean)
			End Get
			Set
				Me("Limited") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
		Public Property NbQuest() As Integer
			Get
				Return CType(Me("NbQuest"),Integer)
			End Get
			Set
				Me("NbQuest") = value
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
		Friend ReadOnly Property Settings() As Global.MesTables.My.MySettings
			Get
				Return Global.MesTables.My.MySettings.Default
			End Get
		End Property
	End Module
End Namespace
