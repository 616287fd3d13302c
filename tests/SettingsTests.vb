''' <summary>
''' Checks the application settings against their defaults: the read list must be as long as the
''' settings, no list may be empty, and CustomSubDirs must hold its ten entries in order.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub EverySettingReadsItsDefaultStrings()
        Dim settings = My.Settings
        Dim lists = New Global.System.Collections.Specialized.StringCollection() {
            settings.MCCProgGroups, settings.PathKeyNames, settings.VersionKeyNames, settings.CustomRegNodes,
            settings.CustomSubDirs, settings.MCCDriverReg, settings.MCCDriverNames, settings.MCCDriverCategory,
            settings.DevelopmentProgs, settings.ProdNameKeys, settings.Platforms, settings.Dependencies,
            settings.OtherMCCEntries, settings.MCCMenu, settings.GACEntries, settings.SharedFiles,
            settings.ProgramSubDirs, settings.NIGacEntries, settings.PathsFromInstaller, settings.DTDriverCategory,
            settings.DTGACEntries, settings.DTSharedFiles, settings.ProgFilter}
        ' Matching the count against Properties means a setting added without being listed here
        ' fails the test.
        Assert.Equal(settings.Properties.Count, lists.Length)
        Assert.All(lists, Sub(list) Assert.NotEmpty(list))
        ' Each entry joins two texts with a bar, and order matters because Equal compares the
        ' sequences item by item.
        Assert.Equal(New String() {
            "ULx for LabVIEW|vi.lib\ULx", "ULx for LabVIEW|Examples\ULx", "ULx for LabVIEW|ULx",
            "ULx for LabVIEW|resource\objmgr?ULx*", "Instacal & Universal Library|%TEMP%\AndroidLib",
            "InstaCal|%TEMP%\AndroidLib", "DotNet|Shared", "DotNet|Shared\1033", "DotNet|OLClassLib",
            "DotNet|OLClassLib\Framework 2.0 Assemblies"}, settings.CustomSubDirs.Cast(Of String)())
    End Sub

End Class
