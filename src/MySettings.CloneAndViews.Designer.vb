Option Strict On
Option Explicit On


Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneSize() As Boolean
            Get
                Return CType(Me("cloneSize"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneAirset() As Boolean
            Get
                Return CType(Me("cloneAirset"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneAirset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneDataDisplay() As Boolean
            Get
                Return CType(Me("cloneDataDisplay"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneDataDisplay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneGasSet() As Boolean
            Get
                Return CType(Me("cloneGasSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneGasSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneHeatSet() As Boolean
            Get
                Return CType(Me("cloneHeatSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneHeatSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneLengthSet() As Boolean
            Get
                Return CType(Me("cloneLengthSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneLengthSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property clonePrimarySet() As Boolean
            Get
                Return CType(Me("clonePrimarySet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("clonePrimarySet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneSecond() As Boolean
            Get
                Return CType(Me("cloneSecond"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneSecond") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneShock() As Boolean
            Get
                Return CType(Me("cloneShock"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneShock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneTextNodeEntry() As Boolean
            Get
                Return CType(Me("cloneTextNodeEntry"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneTextNodeEntry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneTextNodeExit() As Boolean
            Get
                Return CType(Me("cloneTextNodeExit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneTextNodeExit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneTextAirway() As Boolean
            Get
                Return CType(Me("cloneTextAirway"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneTextAirway") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneTunnelSet() As Boolean
            Get
                Return CType(Me("cloneTunnelSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneTunnelSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneWallSet() As Boolean
            Get
                Return CType(Me("cloneWallSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneWallSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneResistance() As Boolean
            Get
                Return CType(Me("cloneResistance"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneResistance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneRock() As Boolean
            Get
                Return CType(Me("cloneRock"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneRock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>
        Public Property locationToolData() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationToolData"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("locationToolData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property visibleToolData() As Boolean
            Get
                Return CType(Me("visibleToolData"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("visibleToolData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Top")>
        Public Property dockedToolData() As Global.System.Windows.Forms.DockStyle
            Get
                Return CType(Me("dockedToolData"), Global.System.Windows.Forms.DockStyle)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.DockStyle)
                Me("dockedToolData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>
        Public Property locationToolView() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationToolView"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("locationToolView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property visibleToolView() As Boolean
            Get
                Return CType(Me("visibleToolView"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("visibleToolView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Left")>
        Public Property dockedToolView() As Global.System.Windows.Forms.DockStyle
            Get
                Return CType(Me("dockedToolView"), Global.System.Windows.Forms.DockStyle)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.DockStyle)
                Me("dockedToolView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>
        Public Property locationLegend() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationLegend"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("locationLegend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property visibleLegend() As Boolean
            Get
                Return CType(Me("visibleLegend"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("visibleLegend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Top, Right")>
        Public Property anchorLegend() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("anchorLegend"), Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.AnchorStyles)
                Me("anchorLegend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("400")>
        Public Property legendDesiredHeight() As Integer
            Get
                Return CType(Me("legendDesiredHeight"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("legendDesiredHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property previousDynaGraph() As Integer
            Get
                Return CType(Me("previousDynaGraph"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("previousDynaGraph") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property autoArrange() As Boolean
            Get
                Return CType(Me("autoArrange"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("autoArrange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("3")>
        Public Property dynamicEventButton() As Integer
            Get
                Return CType(Me("dynamicEventButton"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("dynamicEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property optionDynaAir() As Boolean
            Get
                Return CType(Me("optionDynaAir"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("optionDynaAir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property optionDynaCont() As Boolean
            Get
                Return CType(Me("optionDynaCont"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("optionDynaCont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property optionDynaHeat() As Boolean
            Get
                Return CType(Me("optionDynaHeat"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("optionDynaHeat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property optionDynaGas() As Boolean
            Get
                Return CType(Me("optionDynaGas"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("optionDynaGas") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property contamEventButton() As Integer
            Get
                Return CType(Me("contamEventButton"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("contamEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property fireEventButton() As Integer
            Get
                Return CType(Me("fireEventButton"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("fireEventButton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property optionDynaDPM() As Boolean
            Get
                Return CType(Me("optionDynaDPM"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("optionDynaDPM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property dataColours() As Global.System.Collections.ArrayList
            Get
                Return CType(Me("dataColours"), Global.System.Collections.ArrayList)
            End Get
            Set(ByVal value As Global.System.Collections.ArrayList)
                Me("dataColours") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2")>
        Public Property dispersionRate() As Single
            Get
                Return CType(Me("dispersionRate"), Single)
            End Get
            Set(ByVal value As Single)
                Me("dispersionRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("500")>
        Public Property defExplosiveAmount() As Single
            Get
                Return CType(Me("defExplosiveAmount"), Single)
            End Get
            Set(ByVal value As Single)
                Me("defExplosiveAmount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property cloneNoteSet() As Boolean
            Get
                Return CType(Me("cloneNoteSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cloneNoteSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property InvertZoom() As Boolean
            Get
                Return CType(Me("InvertZoom"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("InvertZoom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("3600")>
        Public Property defContamTime() As Single
            Get
                Return CType(Me("defContamTime"), Single)
            End Get
            Set(ByVal value As Single)
                Me("defContamTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property SensorDateLimitUpperCheck() As Boolean
            Get
                Return CType(Me("SensorDateLimitUpperCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SensorDateLimitUpperCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property smoothingFactor() As Integer
            Get
                Return CType(Me("smoothingFactor"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("smoothingFactor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property optionDynaRADON() As Boolean
            Get
                Return CType(Me("optionDynaRADON"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("optionDynaRADON") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property pageSettings() As Global.System.Drawing.Printing.PageSettings
            Get
                Return CType(Me("pageSettings"), Global.System.Drawing.Printing.PageSettings)
            End Get
            Set(ByVal value As Global.System.Drawing.Printing.PageSettings)
                Me("pageSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property printerSettings() As Global.System.Drawing.Printing.PrinterSettings
            Get
                Return CType(Me("printerSettings"), Global.System.Drawing.Printing.PrinterSettings)
            End Get
            Set(ByVal value As Global.System.Drawing.Printing.PrinterSettings)
                Me("printerSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property vectorTextTransparent() As Boolean
            Get
                Return CType(Me("vectorTextTransparent"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorTextTransparent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property vectorTextSize() As Integer
            Get
                Return CType(Me("vectorTextSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("vectorTextSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property vectorArrowSize() As Integer
            Get
                Return CType(Me("vectorArrowSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("vectorArrowSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property vectorSolid() As Boolean
            Get
                Return CType(Me("vectorSolid"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorSolid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property vectorLineSize() As Integer
            Get
                Return CType(Me("vectorLineSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("vectorLineSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("4")>
        Public Property vectorNodeSize() As Integer
            Get
                Return CType(Me("vectorNodeSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("vectorNodeSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property vectorArrowShow() As Boolean
            Get
                Return CType(Me("vectorArrowShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorArrowShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property vectorNodeShow() As Boolean
            Get
                Return CType(Me("vectorNodeShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorNodeShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property vectorTextShow() As Boolean
            Get
                Return CType(Me("vectorTextShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorTextShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property vectorIconShow() As Boolean
            Get
                Return CType(Me("vectorIconShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorIconShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property vectorIconSize() As Integer
            Get
                Return CType(Me("vectorIconSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("vectorIconSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property vectorGridShow() As Boolean
            Get
                Return CType(Me("vectorGridShow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vectorGridShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property FilterDivide() As Decimal
            Get
                Return CType(Me("FilterDivide"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("FilterDivide") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("60")>
        Public Property textDensity() As Integer
            Get
                Return CType(Me("textDensity"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("textDensity") = value
            End Set
        End Property
    End Class
End Namespace
