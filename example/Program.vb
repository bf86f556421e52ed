''' <summary>
''' Does a host's part for the three libraries: prints a pair of strings and a bitmap's size, WeBlock's
''' folder and database, checks each web address given as an argument, then shows WeBlock's about
''' box and control panel and runs until the control panel closes.
''' </summary>
Module Program
    <STAThread>
    Sub Main(ByVal Args As String())
        Console.WriteLine(VolumRTFStrings.HU_EN.HU001 & " / " & VolumRTFStrings.HU_EN.EN001)
        Console.WriteLine("FirstRunBG: " & VolumRTFRes.Main.FirstRunBGIMG.Size.ToString)
        Console.WriteLine("ShowPath: " & WeBlock.WeBlock.ShowPath())
        Console.WriteLine("LoadDatabase: " & WeBlock.WeBlock.LoadDatabase())
        WeBlock.WeBlock.SendDetails()
        For Each Site As String In Args
            Console.WriteLine(WeBlock.WeBlock.GetRootSiteAddress(Site) & ": " & WeBlock.WeBlock.CheckSite(Site))
        Next
        WeBlock.WeBlock.ShowAbout()
        WeBlock.WeBlock.ShowControlPanel()
        Application.Run(Application.OpenForms.OfType(Of WeBlock.MainPanel).Last)
    End Sub
End Module
