''' <summary>
''' One test per job of the main window (shared/JOBS.md), driven through the window's own controls.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsBlankFormWithLockedLowerLevels()
        Using app As New Session("1.0.0.0")
            Assert.True(app.Form.Visible)
            Assert.NotNull(app.Form.Icon)
            For Each picture In {"PictureBox1", "PictureBox2", "PictureBox3"}
                Assert.NotNull(app.Find(Of PictureBox)(picture).Image)
            Next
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
    Public Sub FieldsOpenInOrderAndDropdownsLockWhenEmpty()
        Using app As New Session("1.0.0.0")
            app.Type("rtbxCampaign", "Summer")
            Assert.True(app.Find(Of RichTextBox)("rtbxCategory").Enabled)
            Assert.False(app.Find(Of RichTextBox)("rtbxTitle").Enabled)
            app.Type("rtbxCategory", "Shoes")
            Assert.True(app.Find(Of RichTextBox)("rtbxTitle").Enabled)
            app.Type("rtbxCampaign", "")
            Assert.False(app.Find(Of RichTextBox)("rtbxCategory").Enabled)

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
            app.Click("btnCopyWebsite")
            Assert.Equal("http://example.test/a", app.Find(Of RichTextBox)("rtbxWebsite").Text.TrimEnd(ChrW(10)))
        End Using
    End Sub

    <Fact>
    Public Sub InfoButtonsShowTheirMessages()
        Using app As New Session("1.0.0.0")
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
            For Each name In {"btnChangelog", "btnVisitUs", "btnSupportUs", "btnTutorials", "btnReportAbuse", "btnUpdate"}
                app.Click(name)
            Next
            Assert.Equal({"Changelog", "HomePage!", "Support Us", "Tutorials", "Report Abuse!", "Update"}, app.Messages.Select(Function(m) m.Split("|"c)(0)))
            Assert.All(app.Messages, Sub(m) Assert.EndsWith("This Is A Sponcered Link, Continue?", m))
        End Using
    End Sub

End Class
