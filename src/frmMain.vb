''' <summary>
''' This is the main window. A link set is stored as
''' "Backups/&lt;campaign&gt;/&lt;category&gt;/&lt;title&gt;/" holding seven plain text files, one
''' per field.
''' </summary>
Public Class frmMain

    Public Declare Sub keybd_event Lib "user32" Alias "keybd_event" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As UInteger, ByVal dwExtraInfo As IntPtr)
    Public Declare Sub mouse_event Lib "user32" Alias "mouse_event" (ByVal dwFlags As Long, ByVal dx As Long, ByVal dy As Long, ByVal cButtons As Long, ByVal dwExtraInfo As Long)
    Private Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)
    Const KEYEVENTF_KEYUP As Integer = &H2
    Public Const KEYEVENTF_EXTENDEDKEY = &H1

    ''' <summary>
    ''' Resets the window to its start state: it lists the campaign folders, empties the seven field
    ''' boxes and locks the lower levels. The order of the last steps matters. Assigning
    ''' cbxBackupSet1.Text runs cbxBackupSet1_TextChanged, which enables cbxBackupSet2, so the two
    ''' Enabled = False lines must come after that assignment or the second list would start
    ''' enabled.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim BackupsDir As String
        BackupsDir = "Backups/"
        ' When "Backups/" does not exist yet, the first list gets no data source. The first Create
        ' New makes the folder.
        If System.IO.Directory.Exists(BackupsDir) Then
            ' The list holds DirectoryInfo entries, and the Text shown for the picked entry is
            ' what the three TextChanged handlers join into a "Backups/" path. Binding a non-empty
            ' list selects its first entry, so cbxBackupSet1_TextChanged already runs once here,
            ' before the status text replaces the Text.
            cbxBackupSet1.DataSource = My.Computer.FileSystem.GetDirectoryInfo _
           (BackupsDir).GetDirectories
        End If

        ' Empty all seven field boxes so nothing typed or loaded earlier is kept; the same block
        ' recurs in every handler that moves to another set or resets the window.
        rtbxCampaign.Clear()
        rtbxCategory.Clear()
        rtbxTitle.Clear()
        rtbxLink.Clear()
        rtbxWebsite.Clear()
        rtbxDescription.Clear()
        rtbxFBThumbnail.Clear()

        ' Setting Text raises cbxBackupSet1_TextChanged, which blanks the category and title texts
        ' and enables the category list.
        cbxBackupSet1.Text = "Let's Get To Work!"

        ' Undo the enabling done by that handler, so a level opens only after the level above it
        ' has a value.
        cbxBackupSet2.Enabled = False
        cbxBackupSet3.Enabled = False

        ' Category and title stay locked until the box before them holds text; tmrBXEnabler_Tick
        ' is the only place shown that turns them back on.
        rtbxCategory.Enabled = False
        rtbxTitle.Enabled = False

    End Sub

    ''' <summary>
    ''' This handles TextChanged, so it runs on every keystroke and on every programmatic Text
    ''' assignment, not just on list picks. The Text is used as one folder name under "Backups/".
    ''' </summary>
    Private Sub cbxBackupSet1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxBackupSet1.TextChanged

        Dim BackupsDir, Campaign As String
        BackupsDir = "Backups/"
        ' Each part gets a trailing "/", so a pick of "Summer" gives "Backups/Summer/", the folder
        ' whose subfolders are the categories.
        Campaign = cbxBackupSet1.Text & "/"
        Dim CampaignDir As String = BackupsDir & Campaign

        ' The Exists check keeps status text from being treated as a folder. For example, "Let's
        ' Get To Work!" gives "Backups/Let's Get To Work!/", which normally does not exist, so the
        ' second list is left as it was.
        If System.IO.Directory.Exists(CampaignDir) Then
            ' Rebinding selects the first category, which runs cbxBackupSet2_TextChanged for it,
            ' but the category text is blanked a few steps later, so no category stays chosen
            ' after a campaign change.
            cbxBackupSet2.DataSource = My.Computer.FileSystem.GetDirectoryInfo _
          (CampaignDir).GetDirectories
        End If

        ' The field boxes belonged to the set picked before, so they are emptied as soon as the
        ' campaign text changes, even by one typed character.
        rtbxCampaign.Clear()
        rtbxCategory.Clear()
        rtbxTitle.Clear()
        rtbxLink.Clear()
        rtbxWebsite.Clear()
        rtbxDescription.Clear()
        rtbxFBThumbnail.Clear()

        ' Blanking these texts runs their own TextChanged handlers whenever the text actually
        ' changes, so the category and title levels reset along with the campaign.
        cbxBackupSet2.Text = ("")
        cbxBackupSet3.Text = ("")

        ' Only the category level opens here; the title level waits for cbxBackupSet2_TextChanged.
        ' tmrBXEnabler_Tick can close the category list again while both the campaign and category
        ' texts are empty.
        cbxBackupSet2.Enabled = True
        cbxBackupSet3.Enabled = False

    End Sub

    ''' <summary>
    ''' Second level of the cascade. It joins the campaign and category texts, so "Summer" and
    ''' "Shoes" give "Backups/Summer/Shoes/", and it lists that folder's subfolders as titles in
    ''' cbxBackupSet3. It leaves the first list and its own Enabled state alone.
    ''' </summary>
    Private Sub cbxBackupSet2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxBackupSet2.TextChanged

        Dim BackupsDir, Campaign, Category As String
        BackupsDir = "Backups/"
        Campaign = cbxBackupSet1.Text & "/"
        Category = cbxBackupSet2.Text & "/"
        Dim CategoryDir As String = BackupsDir & Campaign & Category

        If System.IO.Directory.Exists(CategoryDir) Then
            ' Binding selects the first title and runs cbxBackupSet3_TextChanged, which may load
            ' that set into the boxes. The clearing just below then empties them again, so after a
            ' category change the boxes start blank.
            cbxBackupSet3.DataSource = My.Computer.FileSystem.GetDirectoryInfo _
                  (CategoryDir).GetDirectories
        End If

        rtbxCampaign.Clear()
        rtbxCategory.Clear()
        rtbxTitle.Clear()
        rtbxLink.Clear()
        rtbxWebsite.Clear()
        rtbxDescription.Clear()
        rtbxFBThumbnail.Clear()

        ' Blank the title so the third level restarts. The next line opens it whatever the
        ' category text is, and tmrBXEnabler_Tick closes it again while category and title are
        ' both empty.
        cbxBackupSet3.Text = ("")

        cbxBackupSet3.Enabled = True

    End Sub

    ''' <summary>
    ''' Third level. Once the three dropdown texts name an existing set folder, the seven field
    ''' boxes are filled from its text files, so the boxes show that set for reading, copying or
    ''' editing.
    ''' </summary>
    Private Sub cbxBackupSet3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxBackupSet3.TextChanged

        Dim BackupsDir, Campaign, Category, Title As String
        Dim CampaignFile, CategoryFile, TitleFile, LinkFile, WebsiteFile, DescriptionFile, FBThumbnailFile As String

        BackupsDir = "Backups/"
        Campaign = cbxBackupSet1.Text & "/"
        Category = cbxBackupSet2.Text & "/"
        Title = cbxBackupSet3.Text & "/"
        ' For example, dropdown texts "Summer", "Shoes" and "Ad 1" give "Backups/Summer/Shoes/Ad
        ' 1/". The seven .txt files are read from that folder.
        Dim BackupSetDir As String = BackupsDir & Campaign & Category & Title
        ' These seven file names are repeated in tmrCreateNew_Tick and btnSave_Click. All three
        ' lists must match, or a set written by one method cannot be read by another.
        CampaignFile = "campaign.txt"
        CategoryFile = "category.txt"
        TitleFile = "title.txt"
        LinkFile = "link.txt"
        WebsiteFile = "website.txt"

        DescriptionFile = "description.txt"
        ' This name holds a space; it is only ever joined to the folder path, never split.
        FBThumbnailFile = "fb thumbnail.txt"


        ' Files load in this order. The first missing or unreadable file ends the loading
        ' silently, and the boxes after it stay empty, so no text of the previous set is left.
        Try
            ' The clearing is inside the Exists check. While a typed title names no folder yet,
            ' the boxes keep whatever they held before.
            If System.IO.Directory.Exists(BackupSetDir) Then
                rtbxCampaign.Clear()
                rtbxCategory.Clear()
                rtbxTitle.Clear()
                rtbxLink.Clear()
                rtbxWebsite.Clear()
                rtbxDescription.Clear()
                rtbxFBThumbnail.Clear()
                ' PlainText mode replaces the box content with the file's text. The campaign,
                ' category and title boxes are filled from the files, not from the dropdowns.
                ' btnSave_Click later builds its target folder from these boxes, so a saved set
                ' lands back in this folder only while the files hold the same names as the
                ' folders.
                rtbxCampaign.LoadFile(BackupSetDir & CampaignFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxCategory.LoadFile(BackupSetDir & CategoryFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxTitle.LoadFile(BackupSetDir & TitleFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxLink.LoadFile(BackupSetDir & LinkFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxWebsite.LoadFile(BackupSetDir & WebsiteFile, _
                 RichTextBoxStreamType.PlainText)

                rtbxDescription.LoadFile(BackupSetDir & DescriptionFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxFBThumbnail.LoadFile(BackupSetDir & FBThumbnailFile, _
                 RichTextBoxStreamType.PlainText)
            End If
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Polled lock rules for the cascade. It only ever disables the dropdowns, while it both
    ''' enables and disables the text boxes. With campaign "Summer" and empty category and title,
    ''' the second branch locks only the title list. With the campaign and category texts both
    ''' empty, the first branch locks both lists.
    ''' </summary>
    Private Sub tmrBXEnabler_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBXEnabler.Tick

        ' The rules read the list texts, not their selections, so typed text counts the same as a
        ' picked entry.
        If cbxBackupSet1.Text = String.Empty And cbxBackupSet2.Text = String.Empty Then
            cbxBackupSet2.Enabled = False
            cbxBackupSet3.Enabled = False
        ElseIf cbxBackupSet2.Text = String.Empty And cbxBackupSet3.Text = String.Empty Then
            cbxBackupSet3.Enabled = False
        End If

        ' These Enabled states also gate btnCreateNew_Click, which requires all three naming boxes
        ' to be enabled.
        If rtbxCampaign.Text = String.Empty Then
            rtbxCategory.Enabled = False
            rtbxTitle.Enabled = False
        Else
            rtbxCategory.Enabled = True
        End If


        ' This check runs after the campaign check, so its result decides rtbxTitle. For example,
        ' an empty campaign with category "Shoes" first locks the title above and then unlocks it
        ' here.
        If rtbxCategory.Text = String.Empty Then
            rtbxTitle.Enabled = False
        Else
            rtbxTitle.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Explorer is given the same relative folder name that the other methods write as "Backups/",
    ''' here with a backslash.
    ''' </summary>
    Private Sub btnOpenDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenDirectory.Click

        Dim BackupsDir As String
        BackupsDir = "Backups\"
        Process.Start("explorer.exe", BackupsDir)

    End Sub

    ''' <summary>
    ''' Carries out Create New. btnCreateNew_Click only starts this timer, and the work runs on the
    ''' next tick. It builds a new set folder, writes the seven fields into it, refreshes the
    ''' campaign list and resets the window. The timer is switched off at the end on every path, so
    ''' one click gives one run.
    ''' </summary>
    Private Sub tmrCreateNew_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCreateNew.Tick

        Dim BackupsDir, Campaign, Category, Title As String
        Dim CampaignFile, CategoryFile, TitleFile, LinkFile, WebsiteFile, DescriptionFile, FBThumbnailFile As String

        BackupsDir = "Backups/"
        Campaign = rtbxCampaign.Text & "/"
        Category = rtbxCategory.Text & "/"
        Title = rtbxTitle.Text & "/"
        ' The path comes from the three text boxes, not from the dropdowns. Whatever is typed
        ' there names the folder, e.g. "Backups/Summer/Shoes/Ad 1/".
        Dim BackupSetDir As String = BackupsDir & Campaign & Category & Title
        CampaignFile = "campaign.txt"
        CategoryFile = "category.txt"
        TitleFile = "title.txt"
        LinkFile = "link.txt"
        WebsiteFile = "website.txt"

        DescriptionFile = "description.txt"
        FBThumbnailFile = "fb thumbnail.txt"

        ' A missing folder is the only case that writes anything, and CreateDirectory also creates
        ' any missing parent levels, "Backups/" included. An existing folder is left untouched and
        ' shows no message.
        Try
            If Not System.IO.Directory.Exists(BackupSetDir) Then
                System.IO.Directory.CreateDirectory(BackupSetDir)
                ' File.Create returns an open stream. Disposing it at once closes the file so the
                ' SaveFile calls below can open it again, and they then overwrite these empty
                ' files.
                System.IO.File.Create(BackupSetDir & CampaignFile).Dispose()
                System.IO.File.Create(BackupSetDir & CategoryFile).Dispose()
                System.IO.File.Create(BackupSetDir & TitleFile).Dispose()
                System.IO.File.Create(BackupSetDir & LinkFile).Dispose()
                System.IO.File.Create(BackupSetDir & WebsiteFile).Dispose()

                System.IO.File.Create(BackupSetDir & DescriptionFile).Dispose()
                System.IO.File.Create(BackupSetDir & FBThumbnailFile).Dispose()

                ' The three naming boxes are saved too. campaign.txt, category.txt and title.txt
                ' then hold the names that built this path, so a later load fills the naming boxes
                ' with values that lead btnSave_Click back to the same folder.
                rtbxCampaign.SaveFile(BackupSetDir & CampaignFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxCategory.SaveFile(BackupSetDir & CategoryFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxTitle.SaveFile(BackupSetDir & TitleFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxLink.SaveFile(BackupSetDir & LinkFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxWebsite.SaveFile(BackupSetDir & WebsiteFile, _
                 RichTextBoxStreamType.PlainText)

                rtbxDescription.SaveFile(BackupSetDir & DescriptionFile, _
                 RichTextBoxStreamType.PlainText)
                rtbxFBThumbnail.SaveFile(BackupSetDir & FBThumbnailFile, _
                 RichTextBoxStreamType.PlainText)


                ' After CreateDirectory this check passes. Rebinding makes a new campaign show up
                ' in the first list. Binding also selects the first campaign and runs the cascade,
                ' which the clearing and status text below then override.
                If System.IO.Directory.Exists(BackupsDir) Then
                    cbxBackupSet1.DataSource = My.Computer.FileSystem.GetDirectoryInfo _
         (BackupsDir).GetDirectories()

                End If

                ' Empty the boxes so the next set starts from blank fields.
                rtbxCampaign.Clear()
                rtbxCategory.Clear()
                rtbxTitle.Clear()
                rtbxLink.Clear()
                rtbxWebsite.Clear()
                rtbxDescription.Clear()
                rtbxFBThumbnail.Clear()


                ' As in frmMain_Load, this assignment runs cbxBackupSet1_TextChanged, which
                ' enables the category list. The two locking lines come after it so both lists end
                ' up locked.
                cbxBackupSet1.Text = "Backup Files Created!"

                cbxBackupSet2.Enabled = False
                cbxBackupSet3.Enabled = False
            End If
        Catch ex As Exception
            ' A name that the file system refuses (too long, or holding a character it does not
            ' allow) ends here. The timer stops before the message, so the tick is not repeated.
            tmrCreateNew.Enabled = False
            MessageBox.Show(ex.Message)
        End Try

        tmrCreateNew.Enabled = False

    End Sub

    ''' <summary>
    ''' Validation only. The campaign, category and title boxes must each be enabled and hold text;
    ''' for example, "Summer", "Shoes" and an empty title show the message. When all pass,
    ''' tmrCreateNew_Tick does the writing on its next tick. The link, website, description and
    ''' thumbnail fields may be empty.
    ''' </summary>
    Private Sub btnCreateNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateNew.Click

        If ((rtbxCampaign.Enabled = (True)) And (rtbxCampaign.Text <> (String.Empty))) And ((rtbxCategory.Enabled = (True)) And (rtbxCategory.Text <> (String.Empty))) And ((rtbxTitle.Enabled = True)) And rtbxTitle.Text <> (String.Empty) Then
            tmrCreateNew.Enabled = True
        Else
            MessageBox.Show("Cannot Leave Campaign, Category or Title Sections Empty!")
        End If

    End Sub

    ''' <summary>
    ''' Writes the seven boxes over the files of an existing set. The target folder comes from the
    ''' naming boxes, so editing the title from "Ad 1" to "Ad 2" aims at "Backups/Summer/Shoes/Ad
    ''' 2/". If that folder does not exist, nothing is written and no message appears; creating
    ''' folders is left to tmrCreateNew_Tick.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim BackupsDir, Campaign, Category, Title As String
        Dim CampaignFile, CategoryFile, TitleFile, LinkFile, WebsiteFile, DescriptionFile, FBThumbnailFile As String

        BackupsDir = "Backups/"
        Campaign = rtbxCampaign.Text & "/"
        Category = rtbxCategory.Text & "/"
        Title = rtbxTitle.Text & "/"
        Dim BackupSetDir As String = BackupsDir & Campaign & Category & Title
        CampaignFile = "campaign.txt"
        CategoryFile = "category.txt"
        TitleFile = "title.txt"
        LinkFile = "link.txt"
        WebsiteFile = "website.txt"

        DescriptionFile = "description.txt"
        FBThumbnailFile = "fb thumbnail.txt"

        If System.IO.Directory.Exists(BackupSetDir) Then

            rtbxCampaign.SaveFile(BackupSetDir & CampaignFile, _
             RichTextBoxStreamType.PlainText)
            rtbxCategory.SaveFile(BackupSetDir & CategoryFile, _
             RichTextBoxStreamType.PlainText)
            rtbxTitle.SaveFile(BackupSetDir & TitleFile, _
             RichTextBoxStreamType.PlainText)
            rtbxLink.SaveFile(BackupSetDir & LinkFile, _
             RichTextBoxStreamType.PlainText)
            rtbxWebsite.SaveFile(BackupSetDir & WebsiteFile, _
             RichTextBoxStreamType.PlainText)

            rtbxDescription.SaveFile(BackupSetDir & DescriptionFile, _
             RichTextBoxStreamType.PlainText)
            rtbxFBThumbnail.SaveFile(BackupSetDir & FBThumbnailFile, _
             RichTextBoxStreamType.PlainText)


            MessageBox.Show("Backup Saved Successfully")
        End If

    End Sub

    ''' <summary>
    ''' Reloads the campaign list and returns the window to a blank state with both lower lists
    ''' locked.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Dim BackupsDir As String
        BackupsDir = "Backups/"
        If System.IO.Directory.Exists(BackupsDir) Then
            cbxBackupSet1.DataSource = My.Computer.FileSystem.GetDirectoryInfo _
 (BackupsDir).GetDirectories()
        End If

        rtbxCampaign.Clear()
        rtbxCategory.Clear()
        rtbxTitle.Clear()
        rtbxLink.Clear()
        rtbxWebsite.Clear()
        rtbxDescription.Clear()
        rtbxFBThumbnail.Clear()

        ' The status text runs cbxBackupSet1_TextChanged, which enables the category list. The
        ' blanking and locking below come after it so that they take effect.
        cbxBackupSet1.Text = "Backup Files Are Refreshed!"
        cbxBackupSet2.Text = ""
        cbxBackupSet3.Text = ""

        cbxBackupSet2.Enabled = False
        cbxBackupSet3.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens the sign-up page through the shell, which hands the address to the default browser.
    ''' </summary>
    Private Sub lbllnkSignUp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbllnkSignUp.LinkClicked

        Process.Start("http://www.sample-tools.example/signup")

    End Sub

    ''' <summary>
    ''' Each copy button toggles by content: an empty box takes the clipboard text, and a filled box
    ''' copies all of its text to the clipboard. For example, an empty campaign box with "Summer" on
    ''' the clipboard becomes "Summer", and pressing the button again copies "Summer" back.
    ''' </summary>
    Private Sub btnCopyCampaign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyCampaign.Click

        If rtbxCampaign.Text = String.Empty Then
            rtbxCampaign.Paste()

        Else
            ' SelectAll comes first because Copy takes only the current selection; the whole text
            ' stays selected afterwards.
            rtbxCampaign.SelectAll()
            rtbxCampaign.Copy()

        End If

    End Sub

    ''' <summary>
    ''' Same paste-or-copy toggle as btnCopyCampaign_Click, for the category box.
    ''' </summary>
    Private Sub btnCopyCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyCategory.Click

        If rtbxCategory.Text = String.Empty Then
            rtbxCategory.Paste()
        Else
            rtbxCategory.SelectAll()
            rtbxCategory.Copy()

        End If

    End Sub

    ''' <summary>
    ''' Same paste-or-copy toggle, for the title box.
    ''' </summary>
    Private Sub btnCopyTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyTitle.Click

        If rtbxTitle.Text = String.Empty Then
            rtbxTitle.Paste()

        Else
            rtbxTitle.SelectAll()
            rtbxTitle.Copy()


        End If

    End Sub

    ''' <summary>
    ''' Same paste-or-copy toggle, for the link box.
    ''' </summary>
    Private Sub btnCopyLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyLink.Click

        If rtbxLink.Text = String.Empty Then
            rtbxLink.Paste()

        Else
            rtbxLink.SelectAll()
            rtbxLink.Copy()


        End If


    End Sub

    ''' <summary>
    ''' Same paste-or-copy toggle, for the website box.
    ''' </summary>
    Private Sub btnCopyWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyWebsite.Click

        If rtbxWebsite.Text = String.Empty Then
            rtbxWebsite.Paste()

        Else
            rtbxWebsite.SelectAll()
            rtbxWebsite.Copy()

        End If

    End Sub

    ''' <summary>
    ''' Same paste-or-copy toggle, for the description box.
    ''' </summary>
    Private Sub btnCopyDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyDescription.Click

        If rtbxDescription.Text = String.Empty Then
            rtbxDescription.Paste()

        Else
            rtbxDescription.SelectAll()
            rtbxDescription.Copy()
        End If

    End Sub

    ''' <summary>
    ''' Same paste-or-copy toggle, for the thumbnail box.
    ''' </summary>
    Private Sub btnCopyFBThumbnail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyFBThumbnail.Click

        If rtbxFBThumbnail.Text = String.Empty Then
            rtbxFBThumbnail.Paste()

        Else
            rtbxFBThumbnail.SelectAll()
            rtbxFBThumbnail.Copy()

        End If

    End Sub

    ''' <summary>
    ''' Shows the program details in an information box; the call blocks until the box is closed.
    ''' </summary>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ' The message is joined from lines with vbNewLine, and the lines holding only a space give
        ' blank rows between paragraphs.
        Dim Message As String = "***Current Version : v1.0" & vbNewLine & _
                                                                " " & _
                                                                vbNewLine & _
                                                                "-Brought to you by : Demo Studio Productions!" & _
                                                                vbNewLine & _
                                                                "-Created By : Sample Tools!" & _
                                                                vbNewLine & _
                                                                " " & _
                                                                vbNewLine & _
                                                                "     i!|" & _
                                                                " Bringing you all the best of Auto Clickers, Bots, Back-Up Managers and much more from around the world crafted by our very own hands!" & _
                                                                vbNewLine & _
                                                                " " & _
                                                                vbNewLine & _
                                                                "     *Sample Tools' Adfly Link Memorizer has made it easier than every to not only store your adfly links in a safe location but also to organize them all like never before with unlimited storage and its unique organization methods!!!" & _
                                                                vbNewLine & _
                                                                " " & _
                                                                vbNewLine & _
                                                                "~And You Get All These Advantages Completely Free! So Treat Us Good!!!~"


        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, "About")

        If response = MsgBoxResult.Yes Then

            Exit Sub

        End If


    End Sub

    ''' <summary>
    ''' Shows the credits text in an information box, built the same way as the About text.
    ''' </summary>
    Private Sub btnCredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredits.Click
        Dim Message As String = "-All credits goes to Sample Tools Staff Team Members!" & _
                                vbNewLine & _
                                "-Thanks for your hard work and efforts to bring the community a better experience with High-End tools for their many needs!" & _
                                vbNewLine & _
                                "-Credits also go to Demo Studio Productions for all of their support and community beta testers!" & _
                                vbNewLine & _
                                "-Thank You all! We could not work our wonders without you!!!"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, "Credits")

        If response = MsgBoxResult.Yes Then

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Each link button asks first. YesNo with DefaultButton2 makes No the default, so pressing
    ''' Enter closes the box without opening the page; only Yes launches the page through the shell.
    ''' </summary>
    Private Sub btnChangelog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangelog.Click
        Dim Message As String = "This is the first of it's release" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "\Visit our site to see what it can do." & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "o-->This Is A Sponcered Link, Continue?"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Changelog")

        If response = MsgBoxResult.Yes Then
            Process.Start("http://www.sample-tools.example/changelog")
        End If

    End Sub

    ''' <summary>
    ''' Same ask-then-open pattern as btnChangelog_Click, for the home page.
    ''' </summary>
    Private Sub btnVisitUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisitUs.Click
        Dim Message As String = "Thanks For The Support!" & _
                     vbNewLine & _
                     " " & _
                     vbNewLine & _
                     "\Be sure to take a good look around!" & _
                     vbNewLine & _
                     " " & _
                     vbNewLine & _
                     "o-->This Is A Sponcered Link, Continue?"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "HomePage!")

        If response = MsgBoxResult.Yes Then
            Process.Start("http://www.sample-tools.example/home")
        End If
    End Sub

    ''' <summary>
    ''' Same ask-then-open pattern, for the support page. The doubled quotes inside the text become
    ''' literal quote marks.
    ''' </summary>
    Private Sub btnSupportUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupportUs.Click
        Dim Message As String = "Thanks For Your Time, Consideration And For Choosing To Use Our Software!" & _
                               vbNewLine & _
                               " " & _
                               vbNewLine & _
                               "\As you may already know, we released this and the majority of our softwares for free and we love it this way and will continue to do so due to our love and appreciation for the online community. But lets face it, although the word ""Free"" is the best thing we love to hear, it's doesn't pay the bills. But hey, we care and believe in our ways so much that we want to continue our route and keep the majority of our ""High-End"" softwares for free so we decided on a way to make it work both ways. We want to help you twice as much as you can help us so that it is worth it for all of us!" & _
                               vbNewLine & _
                               " " & _
                               vbNewLine & _
                               "Find Out How!!!" & _
                               vbNewLine & _
                               " " & _
                               vbNewLine & _
                               "o-->This Is A Sponcered Link, Continue?"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Support Us")

        If response = MsgBoxResult.Yes Then
            Process.Start("http://www.sample-tools.example/support")
        End If


    End Sub

    ''' <summary>
    ''' Same ask-then-open pattern, for the tutorials page.
    ''' </summary>
    Private Sub btnTutorials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorials.Click
        Dim Message As String = "As they say, ""You Have To Learn To Walk Before You Can Run...""" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "\But don't worry, we made it so easy for you that you'll be flying right after!" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "o-->This Is A Sponcered Link, Continue?"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Tutorials")

        If response = MsgBoxResult.Yes Then
            Process.Start("http://www.sample-tools.example/tutorials")
        End If
    End Sub

    ''' <summary>
    ''' Shows the license text in an information box; no page is opened.
    ''' </summary>
    Private Sub btnLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicense.Click
        Dim Message As String = "     ***By Installing, Using And / Or Having Possession To A Copy Of This Software, You Agree To The Following Terms And Conditions!" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "     1. You may use this software only for personal and educational use(s), free of charge without written consent from us, the software's Creator." & _
                                vbNewLine & _
                                "     2. You must never, at any time claim this software as you own under any circumstances and you may not monetize it through means of videos, text, advertisements, blogging or any other means of driving an offline / online visitor(s) and / or web traffic to a particular website or page unless you are linking the download source to our ""Homepage"" or ""Download Page""." & _
                                vbNewLine & _
                                "     3. Never host or upload this software to any form of ""Hosting Service"", ""Cloud Storage"" or ""Peer-To-Peer"" for the intent of monetizing or sharing unless given written permission by us, the software's creator." & _
                                vbNewLine & _
                                "     4. Under no circumstance are you to reproduce this software or redistribute this software while attaching malicious viruses to this software. Violating a user's privacy or damaging one's property by attaching viruses to this software before distribution will not be tolerated and violators will be punished to the highest possible penalty by law." & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "     ***This product was created for the intent to help assist users in many ways and forms and to provide the online community with ""High-End"" software, free of charge, so please respect the use of this software and it's ""Terms And Conditions""."

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, "License")

        If response = MsgBoxResult.Yes Then

            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Same ask-then-open pattern, for the abuse report page.
    ''' </summary>
    Private Sub btnReportAbuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportAbuse.Click
        Dim Message As String = "Don't Let Bad Eggs Mess Up The Online Community!" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "\This helps us prevent hackers from attaching viruses to our free softwares and spreading them around the web infecting your pc's and laptops with ""Spyware"", ""Malware"", ""Keyloggers"" and other malicious viruses..." & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "Your Doing The Right Thing!" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "Beware! Never install any of our apps / softwares from sources other than our ""Main Site"" and/or any sources listed in our ""Trusted Download Source"" section, If you have gotten this program though a source not listed in our ""Trusted Download Source"" section, then please let us know immediately for precautions..." & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "o-->This Is A Sponcered Link, Continue?"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Report Abuse!")

        If response = MsgBoxResult.Yes Then
            Process.Start("http://www.sample-tools.example/report-abuse")
        End If
    End Sub

    ''' <summary>
    ''' Same ask-then-open pattern, for the upgrades page.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim Message As String = "\Always Feel Free To Check In On Upgrades We Have Available For Our Best Apps!" & _
                                vbNewLine & _
                                " " & _
                                vbNewLine & _
                                "o-->This Is A Sponcered Link, Continue?"

        Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Update")

        If response = MsgBoxResult.Yes Then
            Process.Start("http://www.sample-tools.example/upgrades")
        End If

    End Sub

    Private Sub tmrUpdater_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdater.Tick

        Try
            Dim WC As New Net.WebClient()
            Dim UpdaterInfo As String = WC.DownloadString("http://www.sample-tools.example/products/installs/AdflyLinkMemorizerVersion.txt") 'Grab File Online

            ' The downloaded file may hold other text around the version string, but not digits that
            ' make it part of a longer version, such as "11.0.0.0" around "1.0.0.0".
            If System.Text.RegularExpressions.Regex.IsMatch(UpdaterInfo, "(?<![\d.])" & System.Text.RegularExpressions.Regex.Escape(Application.ProductVersion) & "(?!\.?\d)") Then 'If Online Version Still Equals The Current Version
                MsgBox("Product Is Up To Date!")
            Else
                Dim Message As String = "There Is An Update Available For Your System!" & _
                                        vbNewLine & _
                                        " " & _
                                        vbNewLine & _
                                        "Would You Like To Update Now?"

                ' No is the default here too, so Enter declines; Yes opens the latest-version page
                ' through the shell.
                Dim response As MsgBoxResult = MsgBox(Message, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Update Available!")

                If response = MsgBoxResult.Yes Then
                    Process.Start("http://www.sample-tools.example/products/adfly-link-memorizer/latest-version/")

                End If
            End If
        Catch ex As Net.WebException
            ' Without network access, or with the update server unreachable, the check is skipped.
        End Try
    End Sub

    ''' <summary>
    ''' Ends the update check. Its first tick turns off both tmrUpdater and itself, so the repeated
    ''' check lasts only until this timer first fires.
    ''' </summary>
    Private Sub tmrUpdaterStop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdaterStop.Tick

        tmrUpdater.Enabled = False
        tmrUpdaterStop.Enabled = False

    End Sub

End Class
