<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnSupportUs = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnReportAbuse = New System.Windows.Forms.Button()
        Me.btnLicense = New System.Windows.Forms.Button()
        Me.btnTutorials = New System.Windows.Forms.Button()
        Me.btnVisitUs = New System.Windows.Forms.Button()
        Me.btnChangelog = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCredits = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnCopyLink = New System.Windows.Forms.Button()
        Me.rtbxLink = New System.Windows.Forms.RichTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnCopyFBThumbnail = New System.Windows.Forms.Button()
        Me.btnCopyDescription = New System.Windows.Forms.Button()
        Me.btnCopyWebsite = New System.Windows.Forms.Button()
        Me.btnCopyTitle = New System.Windows.Forms.Button()
        Me.btnCopyCategory = New System.Windows.Forms.Button()
        Me.btnCopyCampaign = New System.Windows.Forms.Button()
        Me.rtbxFBThumbnail = New System.Windows.Forms.RichTextBox()
        Me.rtbxDescription = New System.Windows.Forms.RichTextBox()
        Me.rtbxWebsite = New System.Windows.Forms.RichTextBox()
        Me.rtbxTitle = New System.Windows.Forms.RichTextBox()
        Me.rtbxCategory = New System.Windows.Forms.RichTextBox()
        Me.rtbxCampaign = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCreateNew = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cbxBackupSet1 = New System.Windows.Forms.ComboBox()
        Me.cbxBackupSet2 = New System.Windows.Forms.ComboBox()
        Me.cbxBackupSet3 = New System.Windows.Forms.ComboBox()
        Me.tmrCreateNew = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBXEnabler = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnOpenDirectory = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbllnkSignUp = New System.Windows.Forms.LinkLabel()
        Me.tmrUpdater = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdaterStop = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSupportUs
        '
        Me.btnSupportUs.Location = New System.Drawing.Point(221, 0)
        Me.btnSupportUs.Name = "btnSupportUs"
        Me.btnSupportUs.Size = New System.Drawing.Size(73, 23)
        Me.btnSupportUs.TabIndex = 10
        Me.btnSupportUs.Text = "Support Us"
        Me.btnSupportUs.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(494, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(50, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnReportAbuse
        '
        Me.btnReportAbuse.Location = New System.Drawing.Point(411, 0)
        Me.btnReportAbuse.Name = "btnReportAbuse"
        Me.btnReportAbuse.Size = New System.Drawing.Size(80, 23)
        Me.btnReportAbuse.TabIndex = 7
        Me.btnReportAbuse.Text = "Report Abuse"
        Me.btnReportAbuse.UseVisualStyleBackColor = True
        '
        'btnLicense
        '
        Me.btnLicense.Location = New System.Drawing.Point(356, 0)
        Me.btnLicense.Name = "btnLicense"
        Me.btnLicense.Size = New System.Drawing.Size(52, 23)
        Me.btnLicense.TabIndex = 6
        Me.btnLicense.Text = "License"
        Me.btnLicense.UseVisualStyleBackColor = True
        '
        'btnTutorials
        '
        Me.btnTutorials.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnTutorials.Location = New System.Drawing.Point(297, 0)
        Me.btnTutorials.Name = "btnTutorials"
        Me.btnTutorials.Size = New System.Drawing.Size(56, 23)
        Me.btnTutorials.TabIndex = 5
        Me.btnTutorials.Text = "Tutorials"
        Me.btnTutorials.UseVisualStyleBackColor = True
        '
        'btnVisitUs
        '
        Me.btnVisitUs.Location = New System.Drawing.Point(167, 0)
        Me.btnVisitUs.Name = "btnVisitUs"
        Me.btnVisitUs.Size = New System.Drawing.Size(51, 23)
        Me.btnVisitUs.TabIndex = 4
        Me.btnVisitUs.Text = "Visit Us"
        Me.btnVisitUs.UseVisualStyleBackColor = True
        '
        'btnChangelog
        '
        Me.btnChangelog.Location = New System.Drawing.Point(98, 0)
        Me.btnChangelog.Name = "btnChangelog"
        Me.btnChangelog.Size = New System.Drawing.Size(66, 23)
        Me.btnChangelog.TabIndex = 3
        Me.btnChangelog.Text = "Changelog"
        Me.btnChangelog.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(0, 0)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(43, 23)
        Me.btnAbout.TabIndex = 1
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.btnSupportUs)
        Me.Panel2.Controls.Add(Me.btnUpdate)
        Me.Panel2.Controls.Add(Me.btnReportAbuse)
        Me.Panel2.Controls.Add(Me.btnLicense)
        Me.Panel2.Controls.Add(Me.btnTutorials)
        Me.Panel2.Controls.Add(Me.btnVisitUs)
        Me.Panel2.Controls.Add(Me.btnChangelog)
        Me.Panel2.Controls.Add(Me.btnCredits)
        Me.Panel2.Controls.Add(Me.btnAbout)
        Me.Panel2.Location = New System.Drawing.Point(12, 471)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(239, 40)
        Me.Panel2.TabIndex = 137
        '
        'btnCredits
        '
        Me.btnCredits.Location = New System.Drawing.Point(46, 0)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.Size = New System.Drawing.Size(49, 23)
        Me.btnCredits.TabIndex = 2
        Me.btnCredits.Text = "Credits"
        Me.btnCredits.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(12, 432)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(239, 33)
        Me.PictureBox3.TabIndex = 136
        Me.PictureBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnCopyLink)
        Me.GroupBox1.Controls.Add(Me.rtbxLink)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.btnCopyFBThumbnail)
        Me.GroupBox1.Controls.Add(Me.btnCopyDescription)
        Me.GroupBox1.Controls.Add(Me.btnCopyWebsite)
        Me.GroupBox1.Controls.Add(Me.btnCopyTitle)
        Me.GroupBox1.Controls.Add(Me.btnCopyCategory)
        Me.GroupBox1.Controls.Add(Me.btnCopyCampaign)
        Me.GroupBox1.Controls.Add(Me.rtbxFBThumbnail)
        Me.GroupBox1.Controls.Add(Me.rtbxDescription)
        Me.GroupBox1.Controls.Add(Me.rtbxWebsite)
        Me.GroupBox1.Controls.Add(Me.rtbxTitle)
        Me.GroupBox1.Controls.Add(Me.rtbxCategory)
        Me.GroupBox1.Controls.Add(Me.rtbxCampaign)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 203)
        Me.GroupBox1.TabIndex = 129
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Link Info"
        '
        'btnCopyLink
        '
        Me.btnCopyLink.Location = New System.Drawing.Point(221, 98)
        Me.btnCopyLink.Name = "btnCopyLink"
        Me.btnCopyLink.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyLink.TabIndex = 155
        Me.btnCopyLink.UseVisualStyleBackColor = True
        '
        'rtbxLink
        '
        Me.rtbxLink.Location = New System.Drawing.Point(82, 95)
        Me.rtbxLink.Multiline = False
        Me.rtbxLink.Name = "rtbxLink"
        Me.rtbxLink.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxLink.Size = New System.Drawing.Size(136, 20)
        Me.rtbxLink.TabIndex = 154
        Me.rtbxLink.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "AdFly Link"
        '
        'btnCopyFBThumbnail
        '
        Me.btnCopyFBThumbnail.Location = New System.Drawing.Point(221, 176)
        Me.btnCopyFBThumbnail.Name = "btnCopyFBThumbnail"
        Me.btnCopyFBThumbnail.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyFBThumbnail.TabIndex = 152
        Me.btnCopyFBThumbnail.UseVisualStyleBackColor = True
        '
        'btnCopyDescription
        '
        Me.btnCopyDescription.Location = New System.Drawing.Point(221, 150)
        Me.btnCopyDescription.Name = "btnCopyDescription"
        Me.btnCopyDescription.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyDescription.TabIndex = 151
        Me.btnCopyDescription.UseVisualStyleBackColor = True
        '
        'btnCopyWebsite
        '
        Me.btnCopyWebsite.Location = New System.Drawing.Point(221, 124)
        Me.btnCopyWebsite.Name = "btnCopyWebsite"
        Me.btnCopyWebsite.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyWebsite.TabIndex = 150
        Me.btnCopyWebsite.UseVisualStyleBackColor = True
        '
        'btnCopyTitle
        '
        Me.btnCopyTitle.Location = New System.Drawing.Point(221, 72)
        Me.btnCopyTitle.Name = "btnCopyTitle"
        Me.btnCopyTitle.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyTitle.TabIndex = 149
        Me.btnCopyTitle.UseVisualStyleBackColor = True
        '
        'btnCopyCategory
        '
        Me.btnCopyCategory.Location = New System.Drawing.Point(221, 46)
        Me.btnCopyCategory.Name = "btnCopyCategory"
        Me.btnCopyCategory.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyCategory.TabIndex = 148
        Me.btnCopyCategory.UseVisualStyleBackColor = True
        '
        'btnCopyCampaign
        '
        Me.btnCopyCampaign.Location = New System.Drawing.Point(221, 20)
        Me.btnCopyCampaign.Name = "btnCopyCampaign"
        Me.btnCopyCampaign.Size = New System.Drawing.Size(12, 12)
        Me.btnCopyCampaign.TabIndex = 147
        Me.btnCopyCampaign.UseVisualStyleBackColor = True
        '
        'rtbxFBThumbnail
        '
        Me.rtbxFBThumbnail.Location = New System.Drawing.Point(82, 173)
        Me.rtbxFBThumbnail.Multiline = False
        Me.rtbxFBThumbnail.Name = "rtbxFBThumbnail"
        Me.rtbxFBThumbnail.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxFBThumbnail.Size = New System.Drawing.Size(136, 20)
        Me.rtbxFBThumbnail.TabIndex = 24
        Me.rtbxFBThumbnail.Text = ""
        '
        'rtbxDescription
        '
        Me.rtbxDescription.Location = New System.Drawing.Point(82, 147)
        Me.rtbxDescription.Multiline = False
        Me.rtbxDescription.Name = "rtbxDescription"
        Me.rtbxDescription.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxDescription.Size = New System.Drawing.Size(136, 20)
        Me.rtbxDescription.TabIndex = 23
        Me.rtbxDescription.Text = ""
        '
        'rtbxWebsite
        '
        Me.rtbxWebsite.Location = New System.Drawing.Point(82, 121)
        Me.rtbxWebsite.Multiline = False
        Me.rtbxWebsite.Name = "rtbxWebsite"
        Me.rtbxWebsite.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxWebsite.Size = New System.Drawing.Size(136, 20)
        Me.rtbxWebsite.TabIndex = 22
        Me.rtbxWebsite.Text = ""
        '
        'rtbxTitle
        '
        Me.rtbxTitle.Location = New System.Drawing.Point(82, 69)
        Me.rtbxTitle.Multiline = False
        Me.rtbxTitle.Name = "rtbxTitle"
        Me.rtbxTitle.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxTitle.Size = New System.Drawing.Size(136, 20)
        Me.rtbxTitle.TabIndex = 21
        Me.rtbxTitle.Text = ""
        '
        'rtbxCategory
        '
        Me.rtbxCategory.Location = New System.Drawing.Point(82, 43)
        Me.rtbxCategory.Multiline = False
        Me.rtbxCategory.Name = "rtbxCategory"
        Me.rtbxCategory.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxCategory.Size = New System.Drawing.Size(136, 20)
        Me.rtbxCategory.TabIndex = 20
        Me.rtbxCategory.Text = ""
        '
        'rtbxCampaign
        '
        Me.rtbxCampaign.Location = New System.Drawing.Point(82, 17)
        Me.rtbxCampaign.Multiline = False
        Me.rtbxCampaign.Name = "rtbxCampaign"
        Me.rtbxCampaign.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbxCampaign.Size = New System.Drawing.Size(136, 20)
        Me.rtbxCampaign.TabIndex = 19
        Me.rtbxCampaign.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "FB Thumbnail"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Description"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Website"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Title"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Campaign"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Category"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 402)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(239, 30)
        Me.PictureBox1.TabIndex = 135
        Me.PictureBox1.TabStop = False
        '
        'btnRefresh
        '
        Me.btnRefresh.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRefresh.Location = New System.Drawing.Point(175, 151)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 134
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(94, 151)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 133
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCreateNew
        '
        Me.btnCreateNew.Location = New System.Drawing.Point(13, 151)
        Me.btnCreateNew.Name = "btnCreateNew"
        Me.btnCreateNew.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateNew.TabIndex = 132
        Me.btnCreateNew.Text = "Create New"
        Me.btnCreateNew.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(239, 52)
        Me.PictureBox2.TabIndex = 131
        Me.PictureBox2.TabStop = False
        '
        'cbxBackupSet1
        '
        Me.cbxBackupSet1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxBackupSet1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxBackupSet1.BackColor = System.Drawing.SystemColors.Window
        Me.cbxBackupSet1.DisplayMember = "Name"
        Me.cbxBackupSet1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbxBackupSet1.FormattingEnabled = True
        Me.cbxBackupSet1.Location = New System.Drawing.Point(12, 70)
        Me.cbxBackupSet1.Name = "cbxBackupSet1"
        Me.cbxBackupSet1.Size = New System.Drawing.Size(239, 21)
        Me.cbxBackupSet1.TabIndex = 139
        '
        'cbxBackupSet2
        '
        Me.cbxBackupSet2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxBackupSet2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxBackupSet2.DisplayMember = "Name"
        Me.cbxBackupSet2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbxBackupSet2.FormattingEnabled = True
        Me.cbxBackupSet2.Location = New System.Drawing.Point(12, 97)
        Me.cbxBackupSet2.Name = "cbxBackupSet2"
        Me.cbxBackupSet2.Size = New System.Drawing.Size(239, 21)
        Me.cbxBackupSet2.TabIndex = 140
        '
        'cbxBackupSet3
        '
        Me.cbxBackupSet3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxBackupSet3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxBackupSet3.DisplayMember = "Name"
        Me.cbxBackupSet3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbxBackupSet3.FormattingEnabled = True
        Me.cbxBackupSet3.Location = New System.Drawing.Point(12, 124)
        Me.cbxBackupSet3.Name = "cbxBackupSet3"
        Me.cbxBackupSet3.Size = New System.Drawing.Size(239, 21)
        Me.cbxBackupSet3.TabIndex = 141
        '
        'tmrBXEnabler
        '
        Me.tmrBXEnabler.Enabled = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(3, 474)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 142
        '
        'btnOpenDirectory
        '
        Me.btnOpenDirectory.Location = New System.Drawing.Point(0, 0)
        Me.btnOpenDirectory.Name = "btnOpenDirectory"
        Me.btnOpenDirectory.Size = New System.Drawing.Size(12, 12)
        Me.btnOpenDirectory.TabIndex = 144
        Me.btnOpenDirectory.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 386)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 13)
        Me.Label8.TabIndex = 145
        Me.Label8.Text = "Dont Have An Account?"
        '
        'lbllnkSignUp
        '
        Me.lbllnkSignUp.AutoSize = True
        Me.lbllnkSignUp.Location = New System.Drawing.Point(204, 386)
        Me.lbllnkSignUp.Name = "lbllnkSignUp"
        Me.lbllnkSignUp.Size = New System.Drawing.Size(48, 13)
        Me.lbllnkSignUp.TabIndex = 146
        Me.lbllnkSignUp.TabStop = True
        Me.lbllnkSignUp.Text = "Sign Up!"
        '
        'tmrUpdater
        '
        Me.tmrUpdater.Enabled = True
        Me.tmrUpdater.Interval = 500
        '
        'tmrUpdaterStop
        '
        Me.tmrUpdaterStop.Enabled = True
        Me.tmrUpdaterStop.Interval = 600
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnRefresh
        Me.ClientSize = New System.Drawing.Size(263, 524)
        Me.Controls.Add(Me.lbllnkSignUp)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnOpenDirectory)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbxBackupSet3)
        Me.Controls.Add(Me.cbxBackupSet2)
        Me.Controls.Add(Me.cbxBackupSet1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCreateNew)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adfly Link Memorizer v1.0"
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSupportUs As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnReportAbuse As System.Windows.Forms.Button
    Friend WithEvents btnLicense As System.Windows.Forms.Button
    Friend WithEvents btnTutorials As System.Windows.Forms.Button
    Friend WithEvents btnVisitUs As System.Windows.Forms.Button
    Friend WithEvents btnChangelog As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCredits As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCreateNew As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbxBackupSet1 As System.Windows.Forms.ComboBox
    Friend WithEvents rtbxTitle As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbxCategory As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbxCampaign As System.Windows.Forms.RichTextBox
    Friend WithEvents cbxBackupSet2 As System.Windows.Forms.ComboBox
    Friend WithEvents rtbxFBThumbnail As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbxDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbxWebsite As System.Windows.Forms.RichTextBox
    Friend WithEvents cbxBackupSet3 As System.Windows.Forms.ComboBox
    Friend WithEvents tmrCreateNew As System.Windows.Forms.Timer
    Friend WithEvents tmrBXEnabler As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnOpenDirectory As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbllnkSignUp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCopyFBThumbnail As System.Windows.Forms.Button
    Friend WithEvents btnCopyDescription As System.Windows.Forms.Button
    Friend WithEvents btnCopyWebsite As System.Windows.Forms.Button
    Friend WithEvents btnCopyTitle As System.Windows.Forms.Button
    Friend WithEvents btnCopyCategory As System.Windows.Forms.Button
    Friend WithEvents btnCopyCampaign As System.Windows.Forms.Button
    Friend WithEvents btnCopyLink As System.Windows.Forms.Button
    Friend WithEvents rtbxLink As System.Windows.Forms.RichTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tmrUpdater As System.Windows.Forms.Timer
    Friend WithEvents tmrUpdaterStop As System.Windows.Forms.Timer

End Class
