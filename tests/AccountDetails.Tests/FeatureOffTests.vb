Imports System.IO

' The site on a data file of its own, in which feature UNDER_CLEARING_INWARD_DETAIL is off.
Public Class FeatureOffSite
    Inherits Site

    ''' <summary>
    ''' MakeSite is Shared because the folder has to exist before the base constructor starts the
    ''' host in it.
    ''' </summary>
    Public Sub New()
        MyBase.New(MakeSite())
    End Sub

    Private Shared Function MakeSite() As String
        ' A fresh GUID-named folder under the temp directory keeps this site's files apart from
        ' src and from other runs.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "featureoff-" & Guid.NewGuid().ToString("N"))
        Dim source As String = Path.Combine(Root, "src")
        Directory.CreateDirectory(folder)
        Dim data = XDocument.Load(Path.Combine(Root, "stubs", "HelpDeskData.xml"))
        ' Element takes the first Feature element, so this turns the feature off only while that
        ' feature is the first one in the data file.
        data.Root.Element("Feature").Element("Value").Value = "0"
        data.Save(Path.Combine(folder, "HelpDeskData.xml"))
        ' The copied web.config reads the local data file, since HelpDeskDataFile is resolved
        ' against the site's folder; if the setting's text changed, Replace would find nothing and
        ' the site would read the shared file.
        File.WriteAllText(Path.Combine(folder, "web.config"),
                          File.ReadAllText(Path.Combine(source, "web.config")).Replace("../stubs/HelpDeskData.xml", "HelpDeskData.xml"))
        ' The master page, themes and bin are linked rather than copied, so this site runs the
        ' same compiled classes as src.
        File.CreateSymbolicLink(Path.Combine(folder, "HelpDesk.master"), Path.Combine(source, "HelpDesk.master"))
        Directory.CreateSymbolicLink(Path.Combine(folder, "App_Themes"), Path.Combine(source, "App_Themes"))
        Directory.CreateSymbolicLink(Path.Combine(folder, "bin"), Path.Combine(source, "bin"))
        Return folder
    End Function

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        ' The base Dispose stops the host first, so the folder is deleted only after the server
        ' has stopped.
        Directory.Delete(Folder, True)
    End Sub

End Class

Public Class FeatureOffTests
    Implements IClassFixture(Of FeatureOffSite)

    Private ReadOnly site As FeatureOffSite

    Public Sub New(site As FeatureOffSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub WithTheFeatureOffNeitherTheAmountUnderInwardClearingNorItsLinkIsShown()
        ' The address matches the inward clearing test that shows 1500.00, so only the feature
        ' setting differs.
        Dim page = site.NewBrowser().Open("AccountDetails.aspx?aid=1001&oid=11")
        Assert.Equal("Anna Kowal", page.Text("uxClientName"))
        ' Shows is False only where the control is not rendered at all, so the amount and its link
        ' are both absent, not just empty.
        Assert.False(page.Shows("uxInwardClearingAmount"))
        Assert.False(page.Shows("uxInwardClearingAmountLink"))
    End Sub

End Class
