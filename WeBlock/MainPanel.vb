''' <summary>
''' Keeps a ListView of web site addresses, each marked trusted or dangerous either by the user or
''' by a database, in step with the Sites.wblist file in the application folder. A menu entry
''' unlocks the input controls, OKButton adds the root address of the typed site at the chosen
''' level, and the delete entry removes a user row after the user confirms. Each change is written
''' out by SaveSiteList, then LoadDatabase is called and the view is rebuilt from WSites, BSites,
''' RWSites and RBSites. SaveSiteList matches on the four status strings put in the second column,
''' so they must be spelled the same in every method.
''' </summary>
Public Class MainPanel
    Private Changed As Boolean
    Private Sub ÚjToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÚjToolStripMenuItem.Click
        ' The three input controls are enabled together here and disabled together after a
        ' successful add in OKButton_Click.
        NewSiteBox.Enabled = True
        SafetyLevelComboBox.Enabled = True
        OKButton.Enabled = True
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' Collects the address of every row, user and database rows alike, so a site already
        ' listed in any status is refused.
        Dim ActDatabase As New List(Of String)
        For Each item As ListViewItem In SiteListBox.Items
            ActDatabase.Add(item.Text)
        Next
        ' The typed text is reduced by WeBlock.GetRootSiteAddress before it is compared and added,
        ' so two inputs with the same root address count as duplicates. A duplicate shows a
        ' message but still falls through to the reload below.
        If ActDatabase.Contains(WeBlock.GetRootSiteAddress(NewSiteBox.Text)) Then
            MsgBox("Ez a weboldal már szerepel a listán!", MsgBoxStyle.Exclamation, "Információ")
        Else
            ' Index 0 of the combo box means trusted and index 1 means dangerous. Any other choice
            ' shows a message and leaves by Exit Sub, so the typed text and the enabled controls
            ' stay for another try.
            If SafetyLevelComboBox.SelectedItem = SafetyLevelComboBox.Items(0) Then
                SiteListBox.Items.Add(WeBlock.GetRootSiteAddress(NewSiteBox.Text))
                SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Megbízható")
                NewSiteBox.Text = ""
                NewSiteBox.Enabled = False
                OKButton.Enabled = False
                SafetyLevelComboBox.Enabled = False
                ' Because the list is now non-empty, SaveSiteList both writes the new row to the
                ' file and rebuilds the view itself through MainPanel_Load.
                SaveSiteList()
            ElseIf SafetyLevelComboBox.SelectedItem = SafetyLevelComboBox.Items(1) Then
                SiteListBox.Items.Add(WeBlock.GetRootSiteAddress(NewSiteBox.Text))
                SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Veszélyes")
                NewSiteBox.Text = ""
                NewSiteBox.Enabled = False
                OKButton.Enabled = False
                SafetyLevelComboBox.Enabled = False
                SaveSiteList()
            Else
                MsgBox("Válassz megbízhatósági szintet!", MsgBoxStyle.Exclamation, "Hiba")
                Exit Sub
            End If
        End If
        ' Reloads and rebuilds the rows in the same order as MainPanel_Load. After a duplicate,
        ' this is the only refresh.
        LoadDatabase()
        SiteListBox.Items.Clear()
        For Each Site As String In WSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Megbízható")
        Next
        For Each Site As String In BSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Veszélyes")
        Next
        For Each Site As String In RWSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Megbízható (Adatbázis szerint)")
        Next
        For Each Site As String In RBSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Veszélyes (Adatbázis szerint)")
        Next
    End Sub

    ''' <summary>
    ''' Writes one line per row as a prefix and the address: W for trusted, B for dangerous, RW and
    ''' RB for the database statuses. For example, rows "a.hu" trusted and "b.hu" dangerous give
    ''' "W:a.hu", CRLF, "B:b.hu". Rows with any other status text are skipped. With an empty list
    ''' the file is emptied.
    ''' </summary>
    Function SaveSiteList() As Boolean
        Dim Line As String = ""
        Dim Fullstr As String = ""
        Try
            ' An empty list writes an empty file and skips the reload done at the end of the other
            ' branch.
            If SiteListBox.Items.Count = 0 Then
                System.IO.File.WriteAllText(My.Application.Info.DirectoryPath & "\Sites.wblist", "")
            Else
                Dim i As Integer = 0
                Do Until i >= SiteListBox.Items.Count

                    ' Select Case True runs the first case whose comparison is true, so each row
                    ' gets the prefix for the exact text in its second column.
                    Select Case True
                        Case SiteListBox.Items(i).SubItems(1).Text = "Veszélyes"
                            Line = "B:" & SiteListBox.Items(i).SubItems(0).Text
                            ' The last row gets no CRLF, so the file has no trailing line break.
                            ' With three rows the result is line1, CRLF, line2, CRLF, line3.
                            If i = SiteListBox.Items.Count - 1 Then
                                Fullstr &= Line
                            Else
                                Fullstr &= Line & vbCrLf
                            End If
                            i += 1
                        Case SiteListBox.Items(i).SubItems(1).Text = "Megbízható"
                            Line = "W:" & SiteListBox.Items(i).Text
                            If i = SiteListBox.Items.Count - 1 Then
                                Fullstr &= Line
                            Else
                                Fullstr &= Line & vbCrLf
                            End If
                            i += 1
                        Case SiteListBox.Items(i).SubItems(1).Text = "Veszélyes (Adatbázis szerint)"
                            Line = "RB:" & SiteListBox.Items(i).Text
                            If i = SiteListBox.Items.Count - 1 Then
                                Fullstr &= Line
                            Else
                                Fullstr &= Line & vbCrLf
                            End If
                            i += 1
                        Case SiteListBox.Items(i).SubItems(1).Text = "Megbízható (Adatbázis szerint)"
                            Line = "RW:" & SiteListBox.Items(i).Text
                            If i = SiteListBox.Items.Count - 1 Then
                                Fullstr &= Line
                            Else
                                Fullstr &= Line & vbCrLf
                            End If
                            i += 1
                        Case Else
                            i += 1
                    End Select
                Loop
                ' Opening with append set to False replaces the whole file with the built text.
                Using SiteList As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Sites.wblist", False)
                    SiteList.Write(Fullstr)
                    SiteList.Flush()
                End Using
                ' Clears and rebuilds the view through MainPanel_Load, which calls LoadDatabase
                ' before adding rows.
                MainPanel_Load(Me, EventArgs.Empty)
            End If
        Catch ex As Exception
            ' Any exception while building or writing the text ends in this single message.
            MsgBox("Hiba történt az adatbázis elmentése közben!", MsgBoxStyle.Critical, "Hiba")
        End Try

    End Function
    Private Sub TörlésToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TörlésToolStripMenuItem.Click
        ' Nothing happens without a selection. With several rows selected, only the first is
        ' handled.
        If SiteListBox.SelectedItems.Count = 0 Then
            Exit Sub
        Else
            Dim RemovedSite As String = ""
            Dim Answer As MsgBoxResult = MsgBox("Tényleg el szeretnéd távolítani ezt a weboldalt a listáról?" & vbCrLf & SiteListBox.SelectedItems(0).SubItems(0).Text, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Figyelem")
            Select Case Answer
                Case MsgBoxResult.Yes
                    ' User lists are checked before the database lists. A database entry only gets
                    ' a message, so RemovedSite stays empty.
                    If WSites.Contains(SiteListBox.SelectedItems(0).Text) Then
                        RemovedSite = SiteListBox.SelectedItems(0).Text
                        WSites.Remove(SiteListBox.SelectedItems(0).Text)
                        SiteListBox.Items.Remove(SiteListBox.SelectedItems(0))
                    ElseIf BSites.Contains(SiteListBox.SelectedItems(0).Text) Then
                        RemovedSite = SiteListBox.SelectedItems(0).Text
                        BSites.Remove(SiteListBox.SelectedItems(0).Text)
                        SiteListBox.Items.Remove(SiteListBox.SelectedItems(0))
                    ElseIf RWSites.Contains(SiteListBox.SelectedItems(0).Text) Then
                        MsgBox("Az adatbázis írásvédett!", MsgBoxStyle.Critical, "Hiba")
                    ElseIf RBSites.Contains(SiteListBox.SelectedItems(0).Text) Then
                        MsgBox("Az adatbázis írásvédett!", MsgBoxStyle.Critical, "Hiba")
                    End If
                    ' SList is only changed when a user row was actually removed.
                    If RemovedSite <> "" Then SList.Remove(RemovedSite)
                    ' The file is rewritten even when nothing was removed, and the view is rebuilt
                    ' afterwards, so a refused database row shows up again unchanged.
                    SaveSiteList()
                    LoadDatabase()
                    MainPanel_Load(Me, EventArgs.Empty)
                Case MsgBoxResult.No
            End Select
        End If

    End Sub
    Private Sub MainPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps rows from doubling each time this runs, which happens after every
        ' save of a non-empty list and after each delete.
        SiteListBox.Items.Clear()
        LoadDatabase()
        ' Rows are added in a fixed order: user trusted, user dangerous, database trusted,
        ' database dangerous.
        For Each Site As String In WSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Megbízható")
        Next
        For Each Site As String In BSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Veszélyes")
        Next
        For Each Site As String In RWSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Megbízható (Adatbázis szerint)")
        Next
        For Each Site As String In RBSites
            SiteListBox.Items.Add(Site)
            SiteListBox.Items(SiteListBox.Items.Count - 1).SubItems.Add("Veszélyes (Adatbázis szerint)")
        Next
    End Sub

    ''' <summary>
    ''' The list is saved on every close, an empty list as an empty file.
    ''' </summary>
    Private Sub MainPanel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' For a non-empty list this also rebuilds the view through MainPanel_Load while the form
        ' is closing.
        SaveSiteList()
    End Sub

End Class
