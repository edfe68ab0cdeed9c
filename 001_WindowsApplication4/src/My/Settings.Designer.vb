Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property TabControl1() As Global.System.Drawing.Color
            Get
                Return CType(Me("TabControl1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("TabControl1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property treenetwork() As Global.System.Drawing.Color
            Get
                Return CType(Me("treenetwork"),Global.System.Drawing.Color)
            End Get
            Set
                Me("treenetwork") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property mnuaudiovideoopts() As Global.System.Drawing.Color
            Get
                Return CType(Me("mnuaudiovideoopts"),Global.System.Drawing.Color)
            End Get
            Set
                Me("mnuaudiovideoopts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property lstmusicplay() As Global.System.Drawing.Color
            Get
                Return CType(Me("lstmusicplay"),Global.System.Drawing.Color)
            End Get
            Set
                Me("lstmusicplay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 7.8pt")>  _
        Public Property lbrip011() As Global.System.Drawing.Font
            Get
                Return CType(Me("lbrip011"),Global.System.Drawing.Font)
            End Get
            Set
                Me("lbrip011") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property panel_units() As Global.System.Drawing.Color
            Get
                Return CType(Me("panel_units"),Global.System.Drawing.Color)
            End Get
            Set
                Me("panel_units") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property colourprosimgr() As Global.System.Drawing.Color
            Get
                Return CType(Me("colourprosimgr"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colourprosimgr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property colourprosimtext() As Global.System.Drawing.Color
            Get
                Return CType(Me("colourprosimtext"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colourprosimtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 7.8pt")>  _
        Public Property fontprosim() As Global.System.Drawing.Font
            Get
                Return CType(Me("fontprosim"),Global.System.Drawing.Font)
            End Get
            Set
                Me("fontprosim") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property colourchemdesgr() As Global.System.Drawing.Color
            Get
                Return CType(Me("colourchemdesgr"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colourchemdesgr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property colourchemdestext() As Global.System.Drawing.Color
            Get
                Return CType(Me("colourchemdestext"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colourchemdestext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 7.8pt")>  _
        Public Property fontchemdes() As Global.System.Drawing.Font
            Get
                Return CType(Me("fontchemdes"),Global.System.Drawing.Font)
            End Get
            Set
                Me("fontchemdes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property linetyoprosim() As Integer
            Get
                Return CType(Me("linetyoprosim"),Integer)
            End Get
            Set
                Me("linetyoprosim") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property linetypchemdes() As Integer
            Get
                Return CType(Me("linetypchemdes"),Integer)
            End Get
            Set
                Me("linetypchemdes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property endlineprosim() As Integer
            Get
                Return CType(Me("endlineprosim"),Integer)
            End Get
            Set
                Me("endlineprosim") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property endlinechemdes() As Integer
            Get
                Return CType(Me("endlinechemdes"),Integer)
            End Get
            Set
                Me("endlinechemdes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property startlineprosm() As Integer
            Get
                Return CType(Me("startlineprosm"),Integer)
            End Get
            Set
                Me("startlineprosm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property startlinechemdes() As Integer
            Get
                Return CType(Me("startlinechemdes"),Integer)
            End Get
            Set
                Me("startlinechemdes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property linewidthprosim() As Single
            Get
                Return CType(Me("linewidthprosim"),Single)
            End Get
            Set
                Me("linewidthprosim") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property linewidthchemdes() As Single
            Get
                Return CType(Me("linewidthchemdes"),Single)
            End Get
            Set
                Me("linewidthchemdes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property plot3d() As Boolean
            Get
                Return CType(Me("plot3d"),Boolean)
            End Get
            Set
                Me("plot3d") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property gphxvalues() As Boolean
            Get
                Return CType(Me("gphxvalues"),Boolean)
            End Get
            Set
                Me("gphxvalues") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\prosim.dat")>  _
        Public Property prosimdatfilename() As String
            Get
                Return CType(Me("prosimdatfilename"),String)
            End Get
            Set
                Me("prosimdatfilename") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property saveprosimfile() As Boolean
            Get
                Return CType(Me("saveprosimfile"),Boolean)
            End Get
            Set
                Me("saveprosimfile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property userselectable() As Boolean
            Get
                Return CType(Me("userselectable"),Boolean)
            End Get
            Set
                Me("userselectable") = value
            End Set
        End Property
        
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
        End Sub
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.WindowsApplication4.My.MySettings
            Get
                Return Global.WindowsApplication4.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
