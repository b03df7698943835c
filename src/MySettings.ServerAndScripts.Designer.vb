Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property Tesselation() As Integer
            Get
                Return CType(Me("Tesselation"),Integer)
            End Get
            Set
                Me("Tesselation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CurveSegments() As Integer
            Get
                Return CType(Me("CurveSegments"),Integer)
            End Get
            Set
                Me("CurveSegments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IgnoreHatching() As Boolean
            Get
                Return CType(Me("IgnoreHatching"),Boolean)
            End Get
            Set
                Me("IgnoreHatching") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1314")>  _
        Public Property VentsimServerPort() As Integer
            Get
                Return CType(Me("VentsimServerPort"),Integer)
            End Get
            Set
                Me("VentsimServerPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VentsimServerAddress() As String
            Get
                Return CType(Me("VentsimServerAddress"),String)
            End Get
            Set
                Me("VentsimServerAddress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentsimServerAuto() As Boolean
            Get
                Return CType(Me("VentsimServerAuto"),Boolean)
            End Get
            Set
                Me("VentsimServerAuto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property maximumResistance2K() As Single
            Get
                Return CType(Me("maximumResistance2K"),Single)
            End Get
            Set
                Me("maximumResistance2K") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Res2KAuto() As Boolean
            Get
                Return CType(Me("Res2KAuto"),Boolean)
            End Get
            Set
                Me("Res2KAuto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property defaultDXFFilterIndex() As Integer
            Get
                Return CType(Me("defaultDXFFilterIndex"),Integer)
            End Get
            Set
                Me("defaultDXFFilterIndex") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4000")>  _
        Public Property maximumNodes() As Integer
            Get
                Return CType(Me("maximumNodes"),Integer)
            End Get
            Set
                Me("maximumNodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VentsimServerPassword() As String
            Get
                Return CType(Me("VentsimServerPassword"),String)
            End Get
            Set
                Me("VentsimServerPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property gameTonnesHigh() As Single
            Get
                Return CType(Me("gameTonnesHigh"),Single)
            End Get
            Set
                Me("gameTonnesHigh") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property clonePQ() As Boolean
            Get
                Return CType(Me("clonePQ"),Boolean)
            End Get
            Set
                Me("clonePQ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property rollBackSplit() As Single
            Get
                Return CType(Me("rollBackSplit"),Single)
            End Get
            Set
                Me("rollBackSplit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseLocation() As String
            Get
                Return CType(Me("MFLicenseLocation"),String)
            End Get
            Set
                Me("MFLicenseLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseUserName() As String
            Get
                Return CType(Me("MFLicenseUserName"),String)
            End Get
            Set
                Me("MFLicenseUserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseEmail() As String
            Get
                Return CType(Me("MFLicenseEmail"),String)
            End Get
            Set
                Me("MFLicenseEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MFLicenseDLLLocation() As String
            Get
                Return CType(Me("MFLicenseDLLLocation"),String)
            End Get
            Set
                Me("MFLicenseDLLLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property highestScsorePeople() As String
            Get
                Return CType(Me("highestScsorePeople"),String)
            End Get
            Set
                Me("highestScsorePeople") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property textinfront() As Single
            Get
                Return CType(Me("textinfront"),Single)
            End Get
            Set
                Me("textinfront") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property checktime() As String
            Get
                Return CType(Me("checktime"),String)
            End Get
            Set
                Me("checktime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property alarmsound() As Integer
            Get
                Return CType(Me("alarmsound"),Integer)
            End Get
            Set
                Me("alarmsound") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property scriptFiles() As String
            Get
                Return CType(Me("scriptFiles"),String)
            End Get
            Set
                Me("scriptFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property pointOfFocus() As Boolean
            Get
                Return CType(Me("pointOfFocus"),Boolean)
            End Get
            Set
                Me("pointOfFocus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property dynamicScriptFiles() As String
            Get
                Return CType(Me("dynamicScriptFiles"),String)
            End Get
            Set
                Me("dynamicScriptFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property timer1() As Integer
            Get
                Return CType(Me("timer1"),Integer)
            End Get
            Set
                Me("timer1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.01")>  _
        Public Property fuseTolerance() As Single
            Get
                Return CType(Me("fuseTolerance"),Single)
            End Get
            Set
                Me("fuseTolerance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IncludeBindDuct() As Boolean
            Get
                Return CType(Me("IncludeBindDuct"),Boolean)
            End Get
            Set
                Me("IncludeBindDuct") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property ConvertContourTolerance() As Single
            Get
                Return CType(Me("ConvertContourTolerance"),Single)
            End Get
            Set
                Me("ConvertContourTolerance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FirstInstall() As Boolean
            Get
                Return CType(Me("FirstInstall"),Boolean)
            End Get
            Set
                Me("FirstInstall") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Mozilla/5.0 (compatible; MSIE 9.0; Windows NT 6.1; Trident/5.0)")>  _
        Public Property UserAgent() As String
            Get
                Return CType(Me("UserAgent"),String)
            End Get
            Set
                Me("UserAgent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessageIDRead() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("MessageIDRead"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("MessageIDRead") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("700")>  _
        Public Property messageFormSizeX() As Integer
            Get
                Return CType(Me("messageFormSizeX"),Integer)
            End Get
            Set
                Me("messageFormSizeX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property messageFormSizeY() As Integer
            Get
                Return CType(Me("messageFormSizeY"),Integer)
            End Get
            Set
                Me("messageFormSizeY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessageIDDeleted() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("MessageIDDeleted"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("MessageIDDeleted") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PreviousLicenseSetting() As Integer
            Get
                Return CType(Me("PreviousLicenseSetting"),Integer)
            End Get
            Set
                Me("PreviousLicenseSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1800")>  _
        Public Property ScriptFileTime() As Integer
            Get
                Return CType(Me("ScriptFileTime"),Integer)
            End Get
            Set
                Me("ScriptFileTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property ScriptFileLoops() As Integer
            Get
                Return CType(Me("ScriptFileLoops"),Integer)
            End Get
            Set
                Me("ScriptFileLoops") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property CursorScaling() As Single
            Get
                Return CType(Me("CursorScaling"),Single)
            End Get
            Set
                Me("CursorScaling") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RFFileSaveLocation() As String
            Get
                Return CType(Me("RFFileSaveLocation"),String)
            End Get
            Set
                Me("RFFileSaveLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IconSizeChange() As Integer
            Get
                Return CType(Me("IconSizeChange"),Integer)
            End Get
            Set
                Me("IconSizeChange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property autoExclude() As Boolean
            Get
                Return CType(Me("autoExclude"),Boolean)
            End Get
            Set
                Me("autoExclude") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HeatEventButton() As Integer
            Get
                Return CType(Me("HeatEventButton"),Integer)
            End Get
            Set
                Me("HeatEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property AutoSaveRedundancyCount() As Integer
            Get
                Return CType(Me("AutoSaveRedundancyCount"),Integer)
            End Get
            Set
                Me("AutoSaveRedundancyCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property AutoArchive() As Integer
            Get
                Return CType(Me("AutoArchive"),Integer)
            End Get
            Set
                Me("AutoArchive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoArchiveEnabled() As Boolean
            Get
                Return CType(Me("AutoArchiveEnabled"),Boolean)
            End Get
            Set
                Me("AutoArchiveEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DeswikCoordinate() As Integer
            Get
                Return CType(Me("DeswikCoordinate"),Integer)
            End Get
            Set
                Me("DeswikCoordinate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DeswikShape() As Integer
            Get
                Return CType(Me("DeswikShape"),Integer)
            End Get
            Set
                Me("DeswikShape") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property previousShortGraph() As Integer
            Get
                Return CType(Me("previousShortGraph"),Integer)
            End Get
            Set
                Me("previousShortGraph") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property backupSession() As Integer
            Get
                Return CType(Me("backupSession"),Integer)
            End Get
            Set
                Me("backupSession") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property scalePanel() As Boolean
            Get
                Return CType(Me("scalePanel"),Boolean)
            End Get
            Set
                Me("scalePanel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10000, 0")>  _
        Public Property ScaleLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ScaleLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ScaleLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScaleWidth() As Integer
            Get
                Return CType(Me("ScaleWidth"),Integer)
            End Get
            Set
                Me("ScaleWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ScaleHeight() As Integer
            Get
                Return CType(Me("ScaleHeight"),Integer)
            End Get
            Set
                Me("ScaleHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Top, Right")>  _
        Public Property ScaleAnchor() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("ScaleAnchor"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("ScaleAnchor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CopyFlyToStandard() As Boolean
            Get
                Return CType(Me("CopyFlyToStandard"),Boolean)
            End Get
            Set
                Me("CopyFlyToStandard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowWelcome() As Boolean
            Get
                Return CType(Me("ShowWelcome"),Boolean)
            End Get
            Set
                Me("ShowWelcome") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowQuickSettings() As Boolean
            Get
                Return CType(Me("ShowQuickSettings"),Boolean)
            End Get
            Set
                Me("ShowQuickSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VentsimServerLicNumber() As Integer
            Get
                Return CType(Me("VentsimServerLicNumber"),Integer)
            End Get
            Set
                Me("VentsimServerLicNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseUserAgent() As Boolean
            Get
                Return CType(Me("UseUserAgent"),Boolean)
            End Get
            Set
                Me("UseUserAgent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseNetworkCredentials() As Boolean
            Get
                Return CType(Me("UseNetworkCredentials"),Boolean)
            End Get
            Set
                Me("UseNetworkCredentials") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ToolDataVisible() As Boolean
            Get
                Return CType(Me("ToolDataVisible"),Boolean)
            End Get
            Set
                Me("ToolDataVisible") = value
            End Set
        End Property
    End Class
End Namespace
