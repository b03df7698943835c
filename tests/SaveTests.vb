' What one instance saves is what a fresh one reads back.
Public Class SaveTests
    ''' <summary>
    ''' xUnit builds a new instance of this class for each fact, so this load runs before each of
    ''' the three tests saves anything.
    ''' </summary>
    Public Sub New()
        ' The default instance reads the whole store on first use: load it before
        ' anything here is saved, so that DefaultsTests still reads the defaults.
        GC.KeepAlive(My.MySettings.Default.Recent1)
    End Sub

    <Fact>
    Public Sub ChangesInEveryFileAreKept()
        Dim settings As New My.MySettings()
        settings.tempPos = New Point(3, 4)
        settings.MaxPressure = 12345.5
        settings.anchorLegend = AnchorStyles.Bottom Or AnchorStyles.Left
        settings.FilterDivide = 2.5D
        settings.dockedToolView = DockStyle.Fill
        settings.ScaleLocation = New Point(7, 8)
        settings.VentsimServerAddress = "localhost"
        settings.Recent1 = "/data/a.vsm"
        settings.PresetSize = New Size(800, 600)
        settings.DuctSize = 0.75F
        settings.FanEditShowIndividual = True
        settings.Save()

        ' A new instance reads its values from the saved store rather than from the instance
        ' above, so each assertion checks a real round trip.
        Dim fresh As New My.MySettings()
        Assert.Equal(New Point(3, 4), fresh.tempPos)
        Assert.Equal(12345.5, fresh.MaxPressure)
        Assert.Equal(AnchorStyles.Bottom Or AnchorStyles.Left, fresh.anchorLegend)
        Assert.Equal(2.5D, fresh.FilterDivide)
        Assert.Equal(DockStyle.Fill, fresh.dockedToolView)
        Assert.Equal(New Point(7, 8), fresh.ScaleLocation)
        Assert.Equal("localhost", fresh.VentsimServerAddress)
        Assert.Equal("/data/a.vsm", fresh.Recent1)
        Assert.Equal(New Size(800, 600), fresh.PresetSize)
        Assert.Equal(0.75F, fresh.DuctSize)
        Assert.True(fresh.FanEditShowIndividual)
    End Sub

    <Fact>
    Public Sub StructuredValuesAreKept()
        Dim settings As New My.MySettings()
        settings.MessageIDRead = New StringCollection() From {"m1", "m2"}
        ' The list holds Integer ARGB values, and the later comparison as Object elements passes
        ' only if they come back as Integers.
        settings.dataColours = New ArrayList() From {Color.Red.ToArgb(), Color.Blue.ToArgb()}
        ' TypeSensorClass has no members, so only a non-null value is checked after reading back.
        settings.LoggerSettings = New ChasmCommon.TypeSensorClass()
        settings.printerSettings = New PrinterSettings() With {.Duplex = Duplex.Simplex}
        settings.pageSettings = New PageSettings() With {.Landscape = True}
        settings.pageSettings.PrinterSettings.Duplex = Duplex.Simplex
        settings.Save()

        Dim fresh As New My.MySettings()
        Assert.Equal(New String() {"m1", "m2"}, fresh.MessageIDRead.Cast(Of String)())
        Assert.Equal(New Object() {Color.Red.ToArgb(), Color.Blue.ToArgb()}, fresh.dataColours.ToArray())
        Assert.NotNull(fresh.LoggerSettings)
        ' Only the printer name is compared, taken from the instance that saved it.
        Assert.Equal(settings.printerSettings.PrinterName, fresh.printerSettings.PrinterName)
        Assert.True(fresh.pageSettings.Landscape)
    End Sub

    <Fact>
    Public Sub LicenseFileIsNotChangedByACaller()
        Dim settings As New My.MySettings()
        ' CallByName finds no settable licenseFile member, so setting it by name throws
        ' MissingMemberException.
        Assert.Throws(Of MissingMemberException)(Sub() CallByName(settings, "licenseFile", CallType.Let, "other.lic"))
        ' The indexer path does set a value in memory, bypassing the missing setter.
        settings("licenseFile") = "other.lic"
        settings.Save()
        ' The test expects the saved indexer write not to reach the store, so a fresh instance
        ' still reads an empty string.
        Assert.Equal("", New My.MySettings().licenseFile)
    End Sub
End Class
