Option Strict On
Option Explicit On


Namespace My.Resources

	'Module de ressources fortement typé : images et sons de My/Resources.resx.
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
	 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
	Friend Module Resources

		Private resourceMan As Global.System.Resources.ResourceManager

		Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
			Get
				If Object.ReferenceEquals(resourceMan, Nothing) Then
					resourceMan = New Global.System.Resources.ResourceManager("MesTables.Resources", GetType(Resources).Assembly)
				End If
				Return resourceMan
			End Get
		End Property

		Friend ReadOnly Property smile() As Global.System.Drawing.Bitmap
			Get
				Return CType(ResourceManager.GetObject("smile"), Global.System.Drawing.Bitmap)
			End Get
		End Property

		Friend ReadOnly Property ok() As Global.System.Drawing.Bitmap
			Get
				Return CType(ResourceManager.GetObject("ok"), Global.System.Drawing.Bitmap)
			End Get
		End Property

		Friend ReadOnly Property sad() As Global.System.Drawing.Bitmap
			Get
				Return CType(ResourceManager.GetObject("sad"), Global.System.Drawing.Bitmap)
			End Get
		End Property

		Friend ReadOnly Property excellent1() As Global.System.Drawing.Bitmap
			Get
				Return CType(ResourceManager.GetObject("excellent1"), Global.System.Drawing.Bitmap)
			End Get
		End Property

		Friend ReadOnly Property MesTables() As Global.System.Drawing.Bitmap
			Get
				Return CType(ResourceManager.GetObject("MesTables"), Global.System.Drawing.Bitmap)
			End Get
		End Property

		Friend ReadOnly Property Correct() As Global.System.IO.UnmanagedMemoryStream
			Get
				Return ResourceManager.GetStream("Correct")
			End Get
		End Property

		Friend ReadOnly Property IncorrectPacMan() As Global.System.IO.UnmanagedMemoryStream
			Get
				Return ResourceManager.GetStream("IncorrectPacMan")
			End Get
		End Property

		Friend ReadOnly Property excellent() As Global.System.IO.UnmanagedMemoryStream
			Get
				Return ResourceManager.GetStream("excellent")
			End Get
		End Property

		Friend ReadOnly Property welcome() As Global.System.IO.UnmanagedMemoryStream
			Get
				Return ResourceManager.GetStream("welcome")
			End Get
		End Property
	End Module
End Namespace
