Imports System.IO

''' <summary>
''' Each test starts from empty shared lists and no Sites.wblist in ShowPath(), and gets the lists
''' and the file back as they were.
''' </summary>
Public Class WeBlockTests
    Implements IDisposable
    ''' <summary>
    ''' Path of the site database that LoadDatabase and the control panel read and write; the tests
    ''' create and delete it directly.
    ''' </summary>
    Private ReadOnly SitesFile As String = Path.Combine(WeBlock.WeBlock.ShowPath(), "Sites.wblist")
    ''' <summary>
    ''' Stays Nothing when no file existed, so Dispose leaves the file deleted instead of writing an
    ''' empty one.
    ''' </summary>
    Private ReadOnly SavedFile As String
    ''' <summary>
    ''' Field initializers run before the constructor body, so these copies are taken before the
    ''' lists are cleared; ToList makes separate lists the clearing leaves untouched.
    ''' </summary>
    Private ReadOnly SavedLists As List(Of String)() = Lists().Select(Function(List) List.ToList).ToArray

    Public Sub New()
        If File.Exists(SitesFile) Then SavedFile = File.ReadAllText(SitesFile) : File.Delete(SitesFile)
        For Each List As List(Of String) In Lists()
            List.Clear()
        Next
    End Sub

    ''' <summary>
    ''' SavedLists and the index loop in Dispose pair each list with its copy by position, so this
    ''' order must stay fixed.
    ''' </summary>
    Private Shared Function Lists() As List(Of String)()
        Return {WeBlock.WeBlock.WSites, WeBlock.WeBlock.BSites, WeBlock.WeBlock.RWSites, WeBlock.WeBlock.RBSites, WeBlock.WeBlock.SList}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forms are closed before the file is restored, because closing the control panel saves
        ' the lists and would overwrite it; ToList copies the shrinking collection.
        For Each Form As Form In Application.OpenForms.Cast(Of Form).ToList
            Form.Close()
        Next
        File.Delete(SitesFile)
        If SavedFile IsNot Nothing Then File.WriteAllText(SitesFile, SavedFile)
        For i As Integer = 0 To 4
            Lists()(i).Clear()
            Lists()(i).AddRange(SavedLists(i))
        Next
    End Sub

    Private Shared Function OpenForm(Of T As Form)() As T
        ' Pumps pending messages before the lookup; Last takes the most recently opened form of
        ' the type and throws when none is open.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T).Last
    End Function

    <Fact>
    Public Sub GetRootSiteAddressKeepsTheLowerCasedHostOnly()
        Assert.Equal("example.hu", WeBlock.WeBlock.GetRootSiteAddress("HTTP://WWW.Example.hu/a/b"))
        Assert.Equal("example.hu", WeBlock.WeBlock.GetRootSiteAddress("http://example.hu/"))
        Assert.Equal("example.hu", WeBlock.WeBlock.GetRootSiteAddress("https://www.example.hu/a"))
        Assert.Equal("example.hu", WeBlock.WeBlock.GetRootSiteAddress("www.example.hu\x"))
        Assert.Equal("sub.example.hu", WeBlock.WeBlock.GetRootSiteAddress("sub.example.hu"))
    End Sub

    <Fact>
    Public Sub LoadDatabaseFillsTheFourListsAndReportsRepeats()
        ' Of these seven lines only the exact repeat W:w.hu counts as a duplicate: X:x.hu joins no
        ' list, and B:w.hu still enters BSites although w.hu is in WSites.
        File.WriteAllText(SitesFile, String.Join(vbCrLf, "W:w.hu", "B:b.hu", "RW:rw.hu", "RB:rb.hu", "W:w.hu", "X:x.hu", "B:w.hu"))
        Using Boxes As New MessageBoxes
            Assert.True(WeBlock.WeBlock.LoadDatabase())
            Assert.Equal({"A WeBlock weboldal duplikáció(ka)t talált!" & vbNewLine & "1 oldal kihagyásra került!"}, Boxes.Texts)
        End Using
        Assert.Equal({"w.hu"}, WeBlock.WeBlock.WSites)
        Assert.Equal({"b.hu", "w.hu"}, WeBlock.WeBlock.BSites)
        Assert.Equal({"rw.hu"}, WeBlock.WeBlock.RWSites)
        Assert.Equal({"rb.hu"}, WeBlock.WeBlock.RBSites)
        File.Delete(SitesFile)
        ' Without the file LoadDatabase reports False.
        Assert.False(WeBlock.WeBlock.LoadDatabase())
    End Sub

    ''' <summary>
    ''' Each CheckSite call leaves an Alert open; this checks its address, state and open button,
    ''' then Ignore must hide it.
    ''' </summary>
    Private Shared Sub AssertAlert(ByVal Url As String, ByVal Result As Integer, ByVal State As String, ByVal CanOpen As Boolean)
        Assert.Equal(Result, WeBlock.WeBlock.CheckSite(Url))
        Dim Alert As WeBlock.Alert = OpenForm(Of WeBlock.Alert)()
        Assert.Equal(Url, Alert.Controls("CheckedURLLabel").Text)
        Assert.Equal(State, Alert.Controls("StateLabel").Text)
        Assert.Equal(CanOpen, Alert.Controls("OpenSiteButton").Enabled)
        CType(Alert.Controls("IgnoreButton"), Button).PerformClick()
        Assert.False(Alert.Visible)
    End Sub

    <Fact>
    Public Sub CheckSiteShowsTheAlertOfEachState()
        WeBlock.WeBlock.BSites.AddRange({"b.hu", "forum.example"})
        WeBlock.WeBlock.WSites.Add("w.hu")
        WeBlock.WeBlock.RWSites.Add("rw.hu")
        WeBlock.WeBlock.RBSites.Add("rb.hu")
        AssertAlert("http://www.b.hu/x", 0, "Veszélyes", False)
        AssertAlert("rb.hu", 0, "Veszélyes", False)
        AssertAlert("w.hu", 1, "Megbízható", True)
        AssertAlert("rw.hu", 1, "Megbízható", True)
        ' Being in BSites does not by itself mean dangerous: this address is expected back as 1,
        ' Megbízható.
        AssertAlert("http://forum.example/t/1", 1, "Megbízható", True)
        AssertAlert("other.hu", 2, "Ismeretlen", True)
        ' AllowUnknownSites only changes whether an unknown site may be opened; the result stays
        ' 2.
        WeBlock.WeBlock.AllowUnknownSites = False
        Try
            AssertAlert("other.hu", 2, "Ismeretlen", False)
        Finally
            WeBlock.WeBlock.AllowUnknownSites = True
        End Try
    End Sub

    ''' <summary>
    ''' Adds a site as a user would; level 0 is Megbízható, 1 Veszélyes, and -1 leaves no level
    ''' chosen.
    ''' </summary>
    Private Shared Sub AddSite(ByVal Panel As WeBlock.MainPanel, ByVal Site As String, ByVal Level As Integer)
        Panel.SiteListBox.ContextMenuStrip.Items("ÚjToolStripMenuItem").PerformClick()
        Panel.Controls("NewSiteBox").Text = Site
        CType(Panel.Controls("SafetyLevelComboBox"), ComboBox).SelectedIndex = Level
        CType(Panel.Controls("OKButton"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ControlPanelAddsDeletesAndSavesSites()
        File.WriteAllText(SitesFile, "RW:db.hu")
        WeBlock.WeBlock.ShowControlPanel()
        Dim Panel As WeBlock.MainPanel = OpenForm(Of WeBlock.MainPanel)()
        AddSite(Panel, "http://www.Trusted.hu/page", 0)
        AddSite(Panel, "bad.hu", 1)
        ' Each add rewrites the file with hosts reduced as GetRootSiteAddress does; the file
        ' orders W, RW, B, while the list box shows added sites before the database entry.
        Assert.Equal("W:trusted.hu" & vbCrLf & "RW:db.hu" & vbCrLf & "B:bad.hu", File.ReadAllText(SitesFile))
        Assert.Equal({"Megbízható", "Veszélyes", "Megbízható (Adatbázis szerint)"}, Panel.SiteListBox.Items.Cast(Of ListViewItem).Select(Function(Item) Item.SubItems(1).Text))
        Using Boxes As New MessageBoxes
            ' This reduces to the already listed trusted.hu, so it is refused.
            AddSite(Panel, "trusted.hu/other", 0)
            AddSite(Panel, "new.hu", -1)
            Assert.Equal({"Ez a weboldal már szerepel a listán!", "Válassz megbízhatósági szintet!"}, Boxes.Texts)
        End Using
        Using Boxes As New MessageBoxes("Yes")
            ' Item 1 is bad.hu, which is deleted; item 1 then becomes db.hu, whose RW entry cannot
            ' be deleted.
            Panel.SiteListBox.Items(1).Selected = True
            Panel.SiteListBox.ContextMenuStrip.Items("TörlésToolStripMenuItem").PerformClick()
            Panel.SiteListBox.Items(1).Selected = True
            Panel.SiteListBox.ContextMenuStrip.Items("TörlésToolStripMenuItem").PerformClick()
            Assert.Equal("Az adatbázis írásvédett!", Boxes.Texts.Last)
        End Using
        Assert.Equal("W:trusted.hu" & vbCrLf & "RW:db.hu", File.ReadAllText(SitesFile))
        ' Closing the panel writes the lists back, so the file deleted here reappears.
        File.Delete(SitesFile)
        Panel.Close()
        Assert.Equal("W:trusted.hu" & vbCrLf & "RW:db.hu", File.ReadAllText(SitesFile))
        File.WriteAllText(SitesFile, "B:bad.hu")
        WeBlock.WeBlock.ShowControlPanel()
        Panel = OpenForm(Of WeBlock.MainPanel)()
        Using Boxes As New MessageBoxes("Yes")
            Panel.SiteListBox.Items(0).Selected = True
            Panel.SiteListBox.ContextMenuStrip.Items("TörlésToolStripMenuItem").PerformClick()
        End Using
        Assert.Equal(0, Panel.SiteListBox.Items.Count)
        ' Deleting the last entry leaves an empty file, not a missing one.
        Assert.Equal("", File.ReadAllText(SitesFile))
    End Sub

    <Fact>
    Public Sub ShowAboutOpensTheAboutBox()
        WeBlock.WeBlock.ShowAbout()
        Dim About As WeBlock.About = OpenForm(Of WeBlock.About)()
        Assert.Equal("WeBlock", About.Controls("HeadText").Text)
        ' The label only has to contain the WeBlock assembly's version, since it carries a prefix.
        Assert.Contains(GetType(WeBlock.WeBlock).Assembly.GetName.Version.ToString, About.Controls("VersionLabel").Text)
        CType(About.Controls("CloseButton"), Button).PerformClick()
        Assert.False(About.Visible)
    End Sub
End Class
