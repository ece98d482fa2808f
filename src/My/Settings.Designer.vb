Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 8.25pt")> _
        Public Property Label_Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Label_Font"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Label_Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 12pt")> _
        Public Property Text_Box_Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Text_Box_Font"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Text_Box_Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 18pt")> _
        Public Property Title_Text_Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Title_Text_Font"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Title_Text_Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")> _
        Public Property Label_Text_Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("Label_Text_Colour"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Label_Text_Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Window")> _
        Public Property Text_Box_Back_Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("Text_Box_Back_Colour"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Text_Box_Back_Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property Text_Box_Text_Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("Text_Box_Text_Colour"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Text_Box_Text_Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Window")> _
        Public Property Title_Text_Box_Back_Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("Title_Text_Box_Back_Colour"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Title_Text_Box_Back_Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")> _
        Public Property Title_Text_Box_Text_Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("Title_Text_Box_Text_Colour"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Title_Text_Box_Text_Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Control")> _
        Public Property Window_Back_Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("Window_Back_Colour"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("Window_Back_Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Fixed3D")> _
        Public Property Text_Box_Border_Style() As Global.System.Windows.Forms.BorderStyle
            Get
                Return CType(Me("Text_Box_Border_Style"), Global.System.Windows.Forms.BorderStyle)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.BorderStyle)
                Me("Text_Box_Border_Style") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Fixed3D")> _
        Public Property Title_Text_Box_Border_Style() As Global.System.Windows.Forms.BorderStyle
            Get
                Return CType(Me("Title_Text_Box_Border_Style"), Global.System.Windows.Forms.BorderStyle)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.BorderStyle)
                Me("Title_Text_Box_Border_Style") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("825, 247")> _
        Public Property LayoutSeaConBoxLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("LayoutSeaConBoxLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("LayoutSeaConBoxLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("738, 250")> _
        Public Property LayoutSeaConLabelLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("LayoutSeaConLabelLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("LayoutSeaConLabelLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("825, 179")> _
        Public Property LayoutWeatherBoxLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("LayoutWeatherBoxLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("LayoutWeatherBoxLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("768, 182")> _
        Public Property LayoutWeatherLabelLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("LayoutWeatherLabelLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("LayoutWeatherLabelLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("305, 175")> _
        Public Property LayoutTabControlLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("LayoutTabControlLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("LayoutTabControlLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("425, 440")> _
        Public Property LayoutTabControlSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("LayoutTabControlSize"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("LayoutTabControlSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("270, 355")> _
        Public Property LayoutRTBSIZE() As Global.System.Drawing.Size
            Get
                Return CType(Me("LayoutRTBSIZE"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("LayoutRTBSIZE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property LayoutTabControlVisible() As Boolean
            Get
                Return CType(Me("LayoutTabControlVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LayoutTabControlVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property LayoutTextEditorVisible() As Boolean
            Get
                Return CType(Me("LayoutTextEditorVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LayoutTextEditorVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Layout3LabelandTextBoxVisibility() As Boolean
            Get
                Return CType(Me("Layout3LabelandTextBoxVisibility"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Layout3LabelandTextBoxVisibility") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TabConImage1TextVisible() As Boolean
            Get
                Return CType(Me("TabConImage1TextVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TabConImage1TextVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TabConVideo1TextVisible() As Boolean
            Get
                Return CType(Me("TabConVideo1TextVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TabConVideo1TextVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TabConVideo2TextVisible() As Boolean
            Get
                Return CType(Me("TabConVideo2TextVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TabConVideo2TextVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ImageHeaderLeftVisibility() As Boolean
            Get
                Return CType(Me("ImageHeaderLeftVisibility"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ImageHeaderLeftVisibility") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ImageHeaderRightVisibility() As Boolean
            Get
                Return CType(Me("ImageHeaderRightVisibility"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ImageHeaderRightVisibility") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Title_Text_Box_Label_Visible() As Boolean
            Get
                Return CType(Me("Title_Text_Box_Label_Visible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Title_Text_Box_Label_Visible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")> _
        Public Property Image1SizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("Image1SizeMode"), Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.PictureBoxSizeMode)
                Me("Image1SizeMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")> _
        Public Property Image2SizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("Image2SizeMode"), Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.PictureBoxSizeMode)
                Me("Image2SizeMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")> _
        Public Property Image3SizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("Image3SizeMode"), Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.PictureBoxSizeMode)
                Me("Image3SizeMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")> _
        Public Property Image4SizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("Image4SizeMode"), Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.PictureBoxSizeMode)
                Me("Image4SizeMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Zoom")> _
        Public Property ImageMapSizeMode() As Global.System.Windows.Forms.PictureBoxSizeMode
            Get
                Return CType(Me("ImageMapSizeMode"), Global.System.Windows.Forms.PictureBoxSizeMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.PictureBoxSizeMode)
                Me("ImageMapSizeMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("User Defined 1:")> _
        Public Property Define_Label_1() As String
            Get
                Return CType(Me("Define_Label_1"), String)
            End Get
            Set(ByVal value As String)
                Me("Define_Label_1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("User Defined 2:")> _
        Public Property Define_Label_2() As String
            Get
                Return CType(Me("Define_Label_2"), String)
            End Get
            Set(ByVal value As String)
                Me("Define_Label_2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("User Defined 3:")> _
        Public Property Define_Label_3() As String
            Get
                Return CType(Me("Define_Label_3"), String)
            End Get
            Set(ByVal value As String)
                Me("Define_Label_3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Image_Header1() As String
            Get
                Return CType(Me("Image_Header1"), String)
            End Get
            Set(ByVal value As String)
                Me("Image_Header1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Image_Header2() As String
            Get
                Return CType(Me("Image_Header2"), String)
            End Get
            Set(ByVal value As String)
                Me("Image_Header2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("No")> _
        Public Property Backup() As String
            Get
                Return CType(Me("Backup"), String)
            End Get
            Set(ByVal value As String)
                Me("Backup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("No")> _
        Public Property Reinstall() As String
            Get
                Return CType(Me("Reinstall"), String)
            End Get
            Set(ByVal value As String)
                Me("Reinstall") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14330;AttachDbFilename=Database1.mdf;User ID=kayak;Password=kayak;Encrypt=False;Pooling=False")> _
        Public ReadOnly Property Database1ConnectionString() As String
            Get
                Return CType(Me("Database1ConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Kayak_Journal.My.MySettings
            Get
                Return Global.Kayak_Journal.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
