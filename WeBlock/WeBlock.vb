Imports System
Imports System.IO
Imports System.Windows.Forms

Public Class WeBlock
    ''' <summary>
    ''' Cleared by LoadDatabase along with the other lists, but no line of the file is ever added to
    ''' it.
    ''' </summary>
    Public Shared RSList As New List(Of String)
    ''' <summary>
    ''' RWSites and RBSites hold the text after the "RW:" and "RB:" prefixes, and CheckSite consults
    ''' them only after the W and B lists.
    ''' </summary>
    Public Shared RWSites As New List(Of String)
    Public Shared RBSites As New List(Of String)
    ''' <summary>
    ''' SList holds every raw line of Sites.wblist and is replaced on each successful read.
    ''' </summary>
    Public Shared SList As New List(Of String)
    Public Shared WSites As New List(Of String)
    Public Shared BSites As New List(Of String)
    Public Shared DefaultDatabase As New List(Of String)
    ''' <summary>
    ''' Filled only while LoadDatabase runs and emptied only after a load completes. If an exception
    ''' interrupts a load, its entries stay and add to the next load's count.
    ''' </summary>
    Public Shared IgnoredSites As New List(Of String)
    ''' <summary>
    ''' Only decides whether LoadDatabase reports duplicates. Duplicates are dropped either way.
    ''' </summary>
    Public Shared ShowIgnoredSites As Boolean = True
    ''' <summary>
    ''' Read by ShowWarning each time an alert for an unknown site is built, so a change applies to
    ''' later alerts only.
    ''' </summary>
    Public Shared AllowUnknownSites As Boolean = True
    ''' <summary>
    ''' The numeric values are what CheckSite returns to callers.
    ''' </summary>
    Public Enum WarningType
        Warning = 0
        Clean = 1
        Unknown = 2
    End Enum
    ''' <summary>
    ''' Returns False when the file is missing or reading fails, because the function ends without
    ''' an explicit Return.
    ''' </summary>
    Public Shared Function LoadDatabase() As Boolean
        If File.Exists(My.Application.Info.DirectoryPath & "\Sites.wblist") Then
            Try
                ' Clearing first makes a reload replace the lists instead of appending to them.
                SList.Clear()
                WSites.Clear()
                BSites.Clear()
                RSList.Clear()
                RWSites.Clear()
                RBSites.Clear()
                ' A missing or locked file throws here and reaches the Catch. The lists have
                ' already been cleared at that point, so they stay empty.
                SList = File.ReadAllLines(My.Application.Info.DirectoryPath & "\Sites.wblist").ToList
                For Each Line As String In SList
                    ' "RW:" and "RB:" lines never match the "W:" or "B:" cases because StartsWith
                    ' compares from the first character. Lines with any other prefix are skipped.
                    Select Case True
                        Case Line.StartsWith("W:")
                            ' Only repeats within the same list are counted as duplicates. A host
                            ' in both W and B is kept in both.
                            If WSites.Contains(Line.Substring(2)) Then
                                IgnoredSites.Add(Line.Substring(2))
                            Else
                                WSites.Add(Line.Substring(2))
                            End If
                        Case Line.StartsWith("B:")
                            If BSites.Contains(Line.Substring(2)) Then
                                IgnoredSites.Add(Line.Substring(2))
                            Else
                                BSites.Add(Line.Substring(2))
                            End If
                        Case Line.StartsWith("RW:")
                            If RWSites.Contains(Line.Substring(3)) Then
                                IgnoredSites.Add(Line.Substring(3))
                            Else
                                RWSites.Add(Line.Substring(3))
                            End If
                        Case Line.StartsWith("RB:")
                            If RBSites.Contains(Line.Substring(3)) Then
                                IgnoredSites.Add(Line.Substring(3))
                            Else
                                RBSites.Add(Line.Substring(3))
                            End If
                    End Select
                Next
                ' Only extra copies are counted. Three "B:a.com" lines keep one entry and count
                ' two ignored.
                If IgnoredSites.Count > 0 AndAlso ShowIgnoredSites Then
                    MsgBox("A WeBlock weboldal duplikáció(ka)t talált!" & vbNewLine & IgnoredSites.Count & " oldal kihagyásra került!", MsgBoxStyle.Exclamation, "Információ")
                End If
                IgnoredSites.Clear()
                Return True
            Catch ex As Exception
                ' If the failure happens mid-loop, the lists keep whatever was parsed before it.
                MsgBox("Hiba történt az adatbázis betöltése közben!" & vbNewLine & ex.Message & vbNewLine & ex.Source, MsgBoxStyle.Critical, "Hiba")
            End Try
        End If
    End Function

    ''' <summary>
    ''' Returns the WarningType value as an Integer: 0 dangerous, 1 clean, 2 unknown.
    ''' </summary>
    Public Shared Function CheckSite(ByVal site As String) As Integer
        ' This host is reported as clean before any list is consulted, even if it is blacklisted.
        If GetRootSiteAddress(site) = "forum.example" Then
            ShowWarning(site, WarningType.Clean)
            Return WarningType.Clean
        ElseIf BSites.Contains(GetRootSiteAddress(site)) Then
            ShowWarning(site, WarningType.Warning)
            Return WarningType.Warning
        ElseIf WSites.Contains(GetRootSiteAddress(site)) Then
            ShowWarning(site, WarningType.Clean)
            Return WarningType.Clean
        ElseIf RWSites.Contains(GetRootSiteAddress(site)) Then
            ShowWarning(site, WarningType.Clean)
            Return WarningType.Clean
        ElseIf RBSites.Contains(GetRootSiteAddress(site)) Then
            ShowWarning(site, WarningType.Warning)
            Return WarningType.Warning
        Else
            ShowWarning(site, WarningType.Unknown)
            Return WarningType.Unknown
        End If
    End Function

    Public Shared Function GetRootSiteAddress(ByVal Site As String) As String
        Dim Temp As String = Site.ToLower
        If Temp.StartsWith("https://") Then Temp = Temp.Remove(0, 8)
        Select Case True
            Case Temp.StartsWith("http:/") AndAlso Temp.Substring(7).StartsWith("www.")
                Temp = Temp.Remove(0, 11)
            Case Temp.StartsWith("http:/")
                Temp = Temp.Remove(0, 7)
            Case Temp.StartsWith("www.")
                Temp = Temp.Remove(0, 4)
        End Select
        ' Cuts from the first "/" to the end. The next line does the same for a backslash, so
        ' "a.com\x" also yields "a.com".
        If Temp.Contains("/") Then Temp = Temp.Remove(Temp.IndexOf("/"), Temp.Length - Temp.IndexOf("/"))
        If Temp.Contains("\") Then Temp = Temp.Remove(Temp.IndexOf("\"), Temp.Length - Temp.IndexOf("\"))
        Return Temp
    End Function

    ''' <summary>
    ''' Each call opens a separate, non-modal MainPanel. The Boolean result is always the default
    ''' False because nothing is returned.
    ''' </summary>
    Public Shared Function ShowControlPanel() As Boolean
        Dim ControlPanel As New MainPanel
        ControlPanel.Show()
    End Function

    ''' <summary>
    ''' A new Alert form is built per call. Only the open button's Enabled state differs in
    ''' behaviour between the three states.
    ''' </summary>
    Public Shared Function ShowWarning(ByVal Site As String, ByVal State As WarningType) As Boolean
        Dim Alert As New Alert
        If State = WarningType.Warning Then
            Alert.BackgroundImage = My.Resources.Warning
            Alert.TypeIcon.BackgroundImage = My.Resources.Warning_icon
            Alert.AlertHeadLabel.Text = "Figyelem!"
            Alert.CheckedURLLabel.Text = Site
            Alert.StateLabel.Text = "Veszélyes"
            Alert.CommentLabel.Text = "Ez az oldal szerepel a WeBlock feketelistáján, ezért NEM nyitható meg!"
            ' Dangerous sites are blocked from opening regardless of AllowUnknownSites.
            Alert.OpenSiteButton.Enabled = False
        ElseIf State = WarningType.Clean Then
            Alert.BackgroundImage = My.Resources.Clean
            Alert.TypeIcon.BackgroundImage = My.Resources.Clean_icon
            Alert.AlertHeadLabel.Text = "Figyelem!"
            Alert.CheckedURLLabel.Text = Site
            Alert.StateLabel.Text = "Megbízható"
            Alert.CommentLabel.Text = "Ez az oldal szerepel a WeBlock fehérlistáján, tehát megbízhatóként van megjelölve, " & _
                "megnyitáshoz kattintson a ""Weboldal megnyitása"" gombra!"
            Alert.OpenSiteButton.Enabled = True
        ElseIf State = WarningType.Unknown Then
            Alert.BackgroundImage = My.Resources.Unknown
            Alert.TypeIcon.BackgroundImage = My.Resources.Unknown_icon
            Alert.AlertHeadLabel.Text = "Figyelem!"
            Alert.CheckedURLLabel.Text = Site
            Alert.StateLabel.Text = "Ismeretlen"
            Alert.CommentLabel.Text = "Ez az oldal nem szerepel a WeBlock listáin, tehát ismeretlen, kérem vigyázzon a megnyitással!"
            If AllowUnknownSites Then
                Alert.OpenSiteButton.Enabled = True
            Else
                Alert.OpenSiteButton.Enabled = False
            End If
        End If
        ' The alert is non-modal, so this returns before the user acts on it.
        Alert.Show()
    End Function

    ''' <summary>
    ''' The same folder in which LoadDatabase looks for Sites.wblist.
    ''' </summary>
    Public Shared Function ShowPath() As String
        Return My.Application.Info.DirectoryPath
    End Function

    Public Shared Function SendDetails() As Boolean
        ' The last count is every line read from the file, including skipped and duplicate lines.
        MsgBox("W: " & WSites.Count & " - B: " & BSites.Count & " - Ö: " & SList.Count, MsgBoxStyle.Information, "Információ")
    End Function

    ''' <summary>
    ''' Like ShowControlPanel, this opens a new window on every call and returns False.
    ''' </summary>
    Public Shared Function ShowAbout() As Boolean
        Dim WeAbout As New About
        WeAbout.Show()
    End Function
End Class
