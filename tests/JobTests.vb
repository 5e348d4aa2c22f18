''' <summary>
''' One test per job of the main window (shared/JOBS.md), driven through the window's own controls.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsBlankFormWithLockedLowerLevels()
        ' Each set path is written under Backups before frmMain is created, and the constructor
        ' pumps for a second, so the start-up state is already settled when the assertions run.
        Using app As New Session("1.0.0.0", "Summer/Shoes/Ad 1", "Winter/Coats/Ad 2")
            Assert.True(app.Form.Visible)
            Assert.NotNull(app.Form.Icon)
            For Each picture In {"PictureBox1", "PictureBox2", "PictureBox3"}
                Assert.NotNull(app.Find(Of PictureBox)(picture).Image)
            Next
            ' Shown sorts the item texts, so the order in which the folders are enumerated does
            ' not matter.
            Assert.Equal({"Summer", "Winter"}, app.Shown("cbxBackupSet1"))
            Assert.Equal("Let's Get To Work!", app.Find(Of ComboBox)("cbxBackupSet1").Text)
            Assert.Equal("", app.Find(Of RichTextBox)("rtbxCampaign").Text)
            Assert.False(app.Find(Of RichTextBox)("rtbxCategory").Enabled)
            Assert.False(app.Find(Of RichTextBox)("rtbxTitle").Enabled)
            Assert.False(app.Find(Of ComboBox)("cbxBackupSet2").Enabled)
            Assert.False(app.Find(Of ComboBox)("cbxBackupSet3").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheckSaysUpToDateForTheSameVersion()
        Using app As New Session("1.0.0.0")
            Assert.Equal(1, app.Messages.Count)
            ' Only the text after the "|" separator that CloseMessageBoxes inserts between caption
            ' and text is checked here.
            Assert.EndsWith("|Product Is Up To Date!", app.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheckOffersAnotherVersionAndNoKeepsTheWindow()
        Using app As New Session("2.0.0.0")
            Assert.Equal(1, app.Messages.Count)
            Assert.StartsWith("Update Available!|There Is An Update Available", app.Messages(0))
            Assert.True(app.Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheckWithTheServerUnreachableKeepsTheWindowAndSaysNothing()
        ' A Nothing version makes the constructor stop the listener, so the proxied request fails
        ' and Serve's pending accept throws into its empty Catch.
        Using app As New Session(Nothing)
            Assert.Empty(app.Messages)
            Assert.True(app.Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CreateNewWritesTheSevenFilesAndResetsTheForm()
        Using app As New Session("1.0.0.0")
            app.Type("rtbxCampaign", "Summer")
            app.Type("rtbxCategory", "Shoes")
            app.Type("rtbxTitle", "Ad 1")
            app.Type("rtbxLink", "http://example.test/a")
            app.Click("btnCreateNew")
            ' The set starts with no files, so these seven can only come from the program's own
            ' save.
            Assert.Equal(7, Directory.GetFiles(Path.Combine(app.Folder, "Backups", "Summer", "Shoes", "Ad 1")).Length)
            ' Saved strips trailing line feeds before comparing, so a file written with a final
            ' newline still matches.
            Assert.Equal("Ad 1", app.Saved("Summer/Shoes/Ad 1", "title"))
            Assert.Equal("http://example.test/a", app.Saved("Summer/Shoes/Ad 1", "link"))
            Assert.Equal("Backup Files Created!", app.Find(Of ComboBox)("cbxBackupSet1").Text)
            ' No sets existed at start, so a single "Summer" entry shows that the list was reread
            ' after the save.
            Assert.Equal({"Summer"}, app.Shown("cbxBackupSet1"))
            Assert.Equal("", app.Find(Of RichTextBox)("rtbxLink").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreateNewRefusesAnEmptyOrTooLongTitleAndLeavesAnExistingSetAlone()
        Using app As New Session("1.0.0.0", "Summer/Shoes/Ad 1")
            ' The update check's box from construction is dropped so later messages start at index
            ' 0.
            app.Messages.Clear()
            app.Type("rtbxCampaign", "Summer")
            app.Type("rtbxCategory", "Shoes")
            app.Click("btnCreateNew")
            Assert.Equal({"|Cannot Leave Campaign, Category or Title Sections Empty!"}, app.Messages)
            ' A 300-character title is typed while campaign and category stay filled, so the
            ' second refusal can only be about length.
            app.Type("rtbxTitle", New String("a"c, 300))
            app.Click("btnCreateNew")
            Assert.Equal(2, app.Messages.Count)
            Assert.Contains("too long", app.Messages(1))
            app.Type("rtbxTitle", "Ad 1")
            app.Type("rtbxLink", "http://example.test/new")
            app.Click("btnCreateNew")
            ' WriteSet filled the existing link file with the word "link", so finding it unchanged
            ' proves Create New did not overwrite the set, while the typed link stays in the form.
            Assert.Equal("link", app.Saved("Summer/Shoes/Ad 1", "link"))
            Assert.Equal("http://example.test/new", app.Find(Of RichTextBox)("rtbxLink").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PickingCampaignCategoryAndTitleLoadsTheSet()
        Using app As New Session("1.0.0.0", "Summer/Shoes/Ad 1", "Summer/Hats/Ad 2")
            ' Pick enters the name a letter at a time, because a whole name set at once may raise
            ' no TextChanged and would leave the next dropdown unfilled.
            app.Pick("cbxBackupSet1", "Summer")
            Assert.Equal({"Hats", "Shoes"}, app.Shown("cbxBackupSet2"))
            app.Pick("cbxBackupSet2", "Shoes")
            Assert.Equal({"Ad 1"}, app.Shown("cbxBackupSet3"))
            app.Pick("cbxBackupSet3", "Ad 1")
            ' Each file holds its own name, so each box must show its lower-cased field name; for
            ' example "FBThumbnail" lower-cases to "fbthumbnail", and Replace turns that into the
            ' file name "fb thumbnail".
            For Each field In {"Campaign", "Category", "Title", "Link", "Website", "Description", "FBThumbnail"}
                Assert.Equal(field.ToLower().Replace("fbthumbnail", "fb thumbnail"), app.Find(Of RichTextBox)("rtbx" & field).Text.TrimEnd(ChrW(10)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SaveRewritesAnExistingSetOnly()
        Using app As New Session("1.0.0.0", "Summer/Shoes/Ad 1")
            app.Messages.Clear()
            app.Type("rtbxCampaign", "Summer")
            app.Type("rtbxCategory", "Shoes")
            app.Type("rtbxTitle", "Ad 1")
            app.Type("rtbxLink", "http://example.test/b")
            app.Click("btnSave")
            Assert.Equal("http://example.test/b", app.Saved("Summer/Shoes/Ad 1", "link"))
            ' One message after the clear means Save raised exactly one box.
            Assert.Equal({"|Backup Saved Successfully"}, app.Messages)
            app.Type("rtbxTitle", "Ad 2")
            app.Click("btnSave")
            ' With no existing "Ad 2" set, Save must create no folder and add no further message,
            ' so the count stays at 1.
            Assert.False(Directory.Exists(Path.Combine(app.Folder, "Backups", "Summer", "Shoes", "Ad 2")))
            Assert.Equal(1, app.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshRereadsTheFoldersAndClearsTheForm()
        Using app As New Session("1.0.0.0", "Summer/Shoes/Ad 1")
            ' The second set is written after the form has loaded, so only the Refresh click can
            ' make "Winter" appear in the first dropdown.
            Session.WriteSet(Path.Combine(app.Folder, "Backups", "Winter", "Coats", "Ad 2"))
            app.Pick("cbxBackupSet1", "Summer")
            app.Type("rtbxLink", "http://example.test/c")
            app.Click("btnRefresh")
            Assert.Equal({"Summer", "Winter"}, app.Shown("cbxBackupSet1"))
            Assert.Equal("Backup Files Are Refreshed!", app.Find(Of ComboBox)("cbxBackupSet1").Text)
            Assert.Equal("", app.Find(Of RichTextBox)("rtbxLink").Text)
            Assert.False(app.Find(Of ComboBox)("cbxBackupSet2").Enabled)
            Assert.False(app.Find(Of ComboBox)("cbxBackupSet3").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FieldsOpenInOrderAndDropdownsLockWhenEmpty()
        Using app As New Session("1.0.0.0")
            app.Type("rtbxCampaign", "Summer")
            Assert.True(app.Find(Of RichTextBox)("rtbxCategory").Enabled)
            Assert.False(app.Find(Of RichTextBox)("rtbxTitle").Enabled)
            app.Type("rtbxCategory", "Shoes")
            Assert.True(app.Find(Of RichTextBox)("rtbxTitle").Enabled)
            app.Type("rtbxCampaign", "")
            Assert.False(app.Find(Of RichTextBox)("rtbxCategory").Enabled)

            ' The text is assigned directly, not through Pick, and then pumped for 200 ms so the
            ' form's handlers and timers can enable or lock the next dropdown.
            app.Find(Of ComboBox)("cbxBackupSet1").Text = "Summer"
            app.Pump(200)
            Assert.True(app.Find(Of ComboBox)("cbxBackupSet2").Enabled)
            app.Find(Of ComboBox)("cbxBackupSet1").Text = ""
            app.Pump(200)
            Assert.False(app.Find(Of ComboBox)("cbxBackupSet2").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CopyButtonCopiesAFilledFieldAndPastesIntoAnEmptyOne()
        Using app As New Session("1.0.0.0")
            app.Type("rtbxLink", "http://example.test/a")
            app.Click("btnCopyLink")
            ' Mono's RichTextBox copies the line end of the selected last line too.
            Assert.Equal("http://example.test/a", Clipboard.GetText().TrimEnd(ChrW(10)))
            ' The website box is still empty, so its copy button pastes the clipboard text rather
            ' than copying.
            app.Click("btnCopyWebsite")
            Assert.Equal("http://example.test/a", app.Find(Of RichTextBox)("rtbxWebsite").Text.TrimEnd(ChrW(10)))
        End Using
    End Sub

    <Fact>
    Public Sub InfoButtonsShowTheirMessages()
        Using app As New Session("1.0.0.0")
            ' Click pumps after each button, so each box is recorded and answered before the next
            ' click, and the three messages keep click order.
            app.Messages.Clear()
            app.Click("btnAbout")
            app.Click("btnCredits")
            app.Click("btnLicense")
            Assert.Equal(3, app.Messages.Count)
            Assert.StartsWith("About|***Current Version : v1.0", app.Messages(0))
            Assert.StartsWith("Credits|-All credits", app.Messages(1))
            Assert.StartsWith("License|", app.Messages(2))
        End Using
    End Sub

    <Fact>
    Public Sub SponsoredLinkButtonsAskFirstAndNoOpensNothing()
        Using app As New Session("1.0.0.0")
            app.Messages.Clear()
            ' CloseMessageBoxes answers each question with No, so none of these buttons goes on to
            ' open its link.
            For Each name In {"btnChangelog", "btnVisitUs", "btnSupportUs", "btnTutorials", "btnReportAbuse", "btnUpdate"}
                app.Click(name)
            Next
            ' Splitting on "|" keeps only the caption part of each recorded "caption|text" entry.
            Assert.Equal({"Changelog", "HomePage!", "Support Us", "Tutorials", "Report Abuse!", "Update"}, app.Messages.Select(Function(m) m.Split("|"c)(0)))
            Assert.All(app.Messages, Sub(m) Assert.EndsWith("This Is A Sponcered Link, Continue?", m))
        End Using
    End Sub

End Class
