<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SkinInstallerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SkinInstallerForm))
        Me.lblIntro = New System.Windows.Forms.Label
        Me.lblIntroSeparator = New System.Windows.Forms.Label
        Me.ModelFolderBrowse = New System.Windows.Forms.Button
        Me.ModelFolderText = New System.Windows.Forms.TextBox
        Me.CreateModelsFolder = New System.Windows.Forms.Button
        Me.lblStepOneText2 = New System.Windows.Forms.Label
        Me.lblModelFolderExample = New System.Windows.Forms.Label
        Me.lblStepOneText1 = New System.Windows.Forms.Label
        Me.lblStepOne = New System.Windows.Forms.Label
        Me.lblStepOneSeparator = New System.Windows.Forms.Label
        Me.SkinBrowse = New System.Windows.Forms.Button
        Me.SkinLocation = New System.Windows.Forms.TextBox
        Me.lblLocationSkin = New System.Windows.Forms.Label
        Me.lblStepTwoText = New System.Windows.Forms.Label
        Me.lblStepTwo = New System.Windows.Forms.Label
        Me.lblStepTwoSeparator = New System.Windows.Forms.Label
        Me.ModelFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.SkinDialog = New System.Windows.Forms.OpenFileDialog
        Me.InstallSkinButton = New System.Windows.Forms.Button
        Me.WeaponName = New System.Windows.Forms.ListBox
        Me.View = New System.Windows.Forms.ListBox
        Me.lblWeaponName = New System.Windows.Forms.Label
        Me.lblWeaponView = New System.Windows.Forms.Label
        Me.QuitButton = New System.Windows.Forms.Button
        Me.BottomPicture = New System.Windows.Forms.PictureBox
        Me.HelpButton = New System.Windows.Forms.Button
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.lblPlayerModelNote = New System.Windows.Forms.Label
        CType(Me.BottomPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblIntro
        '
        Me.lblIntro.BackColor = System.Drawing.Color.Transparent
        Me.lblIntro.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntro.ForeColor = System.Drawing.Color.White
        Me.lblIntro.Location = New System.Drawing.Point(12, 53)
        Me.lblIntro.Name = "lblIntro"
        Me.lblIntro.Size = New System.Drawing.Size(368, 57)
        Me.lblIntro.TabIndex = 1
        Me.lblIntro.Text = resources.GetString("lblIntro.Text")
        '
        'lblIntroSeparator
        '
        Me.lblIntroSeparator.AutoSize = True
        Me.lblIntroSeparator.BackColor = System.Drawing.Color.Transparent
        Me.lblIntroSeparator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblIntroSeparator.Location = New System.Drawing.Point(7, 110)
        Me.lblIntroSeparator.Name = "lblIntroSeparator"
        Me.lblIntroSeparator.Size = New System.Drawing.Size(373, 13)
        Me.lblIntroSeparator.TabIndex = 3
        Me.lblIntroSeparator.Text = "--------------------------------------------------------------------------------------------------------------------------"
        '
        'ModelFolderBrowse
        '
        Me.ModelFolderBrowse.BackColor = System.Drawing.Color.Transparent
        Me.ModelFolderBrowse.BackgroundImage = CType(resources.GetObject("ModelFolderBrowse.BackgroundImage"), System.Drawing.Image)
        Me.ModelFolderBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ModelFolderBrowse.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelFolderBrowse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ModelFolderBrowse.Image = CType(resources.GetObject("ModelFolderBrowse.Image"), System.Drawing.Image)
        Me.ModelFolderBrowse.Location = New System.Drawing.Point(254, 251)
        Me.ModelFolderBrowse.Name = "ModelFolderBrowse"
        Me.ModelFolderBrowse.Size = New System.Drawing.Size(121, 20)
        Me.ModelFolderBrowse.TabIndex = 18
        Me.ModelFolderBrowse.Text = "Browse"
        Me.ModelFolderBrowse.UseVisualStyleBackColor = False
        '
        'ModelFolderText
        '
        Me.ModelFolderText.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ModelFolderText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModelFolderText.Location = New System.Drawing.Point(10, 251)
        Me.ModelFolderText.Name = "ModelFolderText"
        Me.ModelFolderText.Size = New System.Drawing.Size(238, 20)
        Me.ModelFolderText.TabIndex = 17
        '
        'CreateModelsFolder
        '
        Me.CreateModelsFolder.BackColor = System.Drawing.Color.Transparent
        Me.CreateModelsFolder.BackgroundImage = CType(resources.GetObject("CreateModelsFolder.BackgroundImage"), System.Drawing.Image)
        Me.CreateModelsFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateModelsFolder.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateModelsFolder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CreateModelsFolder.Image = CType(resources.GetObject("CreateModelsFolder.Image"), System.Drawing.Image)
        Me.CreateModelsFolder.Location = New System.Drawing.Point(254, 277)
        Me.CreateModelsFolder.Name = "CreateModelsFolder"
        Me.CreateModelsFolder.Size = New System.Drawing.Size(121, 22)
        Me.CreateModelsFolder.TabIndex = 16
        Me.CreateModelsFolder.Text = "Create Models Folder"
        Me.CreateModelsFolder.UseVisualStyleBackColor = False
        '
        'lblStepOneText2
        '
        Me.lblStepOneText2.BackColor = System.Drawing.Color.Transparent
        Me.lblStepOneText2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepOneText2.ForeColor = System.Drawing.Color.White
        Me.lblStepOneText2.Location = New System.Drawing.Point(7, 197)
        Me.lblStepOneText2.Name = "lblStepOneText2"
        Me.lblStepOneText2.Size = New System.Drawing.Size(368, 61)
        Me.lblStepOneText2.TabIndex = 15
        Me.lblStepOneText2.Text = resources.GetString("lblStepOneText2.Text")
        '
        'lblModelFolderExample
        '
        Me.lblModelFolderExample.BackColor = System.Drawing.Color.Transparent
        Me.lblModelFolderExample.Font = New System.Drawing.Font("Tahoma", 6.25!, System.Drawing.FontStyle.Italic)
        Me.lblModelFolderExample.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblModelFolderExample.Location = New System.Drawing.Point(7, 173)
        Me.lblModelFolderExample.Name = "lblModelFolderExample"
        Me.lblModelFolderExample.Size = New System.Drawing.Size(377, 15)
        Me.lblModelFolderExample.TabIndex = 14
        Me.lblModelFolderExample.Text = "C:\Program Files\Steam\SteamApps\*YourSteamAccount*\counter-strike\cstrike\models"
        '
        'lblStepOneText1
        '
        Me.lblStepOneText1.BackColor = System.Drawing.Color.Transparent
        Me.lblStepOneText1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepOneText1.ForeColor = System.Drawing.Color.White
        Me.lblStepOneText1.Location = New System.Drawing.Point(7, 139)
        Me.lblStepOneText1.Name = "lblStepOneText1"
        Me.lblStepOneText1.Size = New System.Drawing.Size(368, 34)
        Me.lblStepOneText1.TabIndex = 13
        Me.lblStepOneText1.Text = "First off, we need to find out where your models folder is to be found. This is u" & _
            "sually located somewhere similiar to this."
        '
        'lblStepOne
        '
        Me.lblStepOne.BackColor = System.Drawing.Color.Transparent
        Me.lblStepOne.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepOne.ForeColor = System.Drawing.Color.White
        Me.lblStepOne.Location = New System.Drawing.Point(7, 123)
        Me.lblStepOne.Name = "lblStepOne"
        Me.lblStepOne.Size = New System.Drawing.Size(368, 16)
        Me.lblStepOne.TabIndex = 12
        Me.lblStepOne.Text = "Step One >>"
        '
        'lblStepOneSeparator
        '
        Me.lblStepOneSeparator.AutoSize = True
        Me.lblStepOneSeparator.BackColor = System.Drawing.Color.Transparent
        Me.lblStepOneSeparator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStepOneSeparator.Location = New System.Drawing.Point(7, 302)
        Me.lblStepOneSeparator.Name = "lblStepOneSeparator"
        Me.lblStepOneSeparator.Size = New System.Drawing.Size(373, 13)
        Me.lblStepOneSeparator.TabIndex = 19
        Me.lblStepOneSeparator.Text = "--------------------------------------------------------------------------------------------------------------------------"
        '
        'SkinBrowse
        '
        Me.SkinBrowse.BackColor = System.Drawing.Color.Transparent
        Me.SkinBrowse.BackgroundImage = CType(resources.GetObject("SkinBrowse.BackgroundImage"), System.Drawing.Image)
        Me.SkinBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkinBrowse.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkinBrowse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SkinBrowse.Image = CType(resources.GetObject("SkinBrowse.Image"), System.Drawing.Image)
        Me.SkinBrowse.Location = New System.Drawing.Point(322, 410)
        Me.SkinBrowse.Name = "SkinBrowse"
        Me.SkinBrowse.Size = New System.Drawing.Size(58, 20)
        Me.SkinBrowse.TabIndex = 24
        Me.SkinBrowse.Text = "Browse"
        Me.SkinBrowse.UseVisualStyleBackColor = False
        '
        'SkinLocation
        '
        Me.SkinLocation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SkinLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SkinLocation.Location = New System.Drawing.Point(10, 410)
        Me.SkinLocation.Name = "SkinLocation"
        Me.SkinLocation.Size = New System.Drawing.Size(301, 20)
        Me.SkinLocation.TabIndex = 23
        '
        'lblLocationSkin
        '
        Me.lblLocationSkin.AutoSize = True
        Me.lblLocationSkin.BackColor = System.Drawing.Color.Transparent
        Me.lblLocationSkin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocationSkin.ForeColor = System.Drawing.Color.White
        Me.lblLocationSkin.Location = New System.Drawing.Point(11, 393)
        Me.lblLocationSkin.Name = "lblLocationSkin"
        Me.lblLocationSkin.Size = New System.Drawing.Size(189, 14)
        Me.lblLocationSkin.TabIndex = 22
        Me.lblLocationSkin.Text = "Location of Skin Wanted to Install"
        '
        'lblStepTwoText
        '
        Me.lblStepTwoText.BackColor = System.Drawing.Color.Transparent
        Me.lblStepTwoText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepTwoText.ForeColor = System.Drawing.Color.White
        Me.lblStepTwoText.Location = New System.Drawing.Point(12, 331)
        Me.lblStepTwoText.Name = "lblStepTwoText"
        Me.lblStepTwoText.Size = New System.Drawing.Size(368, 62)
        Me.lblStepTwoText.TabIndex = 21
        Me.lblStepTwoText.Text = resources.GetString("lblStepTwoText.Text")
        '
        'lblStepTwo
        '
        Me.lblStepTwo.BackColor = System.Drawing.Color.Transparent
        Me.lblStepTwo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepTwo.ForeColor = System.Drawing.Color.White
        Me.lblStepTwo.Location = New System.Drawing.Point(12, 315)
        Me.lblStepTwo.Name = "lblStepTwo"
        Me.lblStepTwo.Size = New System.Drawing.Size(368, 16)
        Me.lblStepTwo.TabIndex = 20
        Me.lblStepTwo.Text = "Step Two >>"
        '
        'lblStepTwoSeparator
        '
        Me.lblStepTwoSeparator.AutoSize = True
        Me.lblStepTwoSeparator.BackColor = System.Drawing.Color.Transparent
        Me.lblStepTwoSeparator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStepTwoSeparator.Location = New System.Drawing.Point(7, 443)
        Me.lblStepTwoSeparator.Name = "lblStepTwoSeparator"
        Me.lblStepTwoSeparator.Size = New System.Drawing.Size(373, 13)
        Me.lblStepTwoSeparator.TabIndex = 25
        Me.lblStepTwoSeparator.Text = "--------------------------------------------------------------------------------------------------------------------------"
        '
        'SkinDialog
        '
        Me.SkinDialog.FileName = "OpenFileDialog1"
        '
        'InstallSkinButton
        '
        Me.InstallSkinButton.BackColor = System.Drawing.Color.Transparent
        Me.InstallSkinButton.BackgroundImage = CType(resources.GetObject("InstallSkinButton.BackgroundImage"), System.Drawing.Image)
        Me.InstallSkinButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InstallSkinButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstallSkinButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InstallSkinButton.Image = CType(resources.GetObject("InstallSkinButton.Image"), System.Drawing.Image)
        Me.InstallSkinButton.Location = New System.Drawing.Point(153, 554)
        Me.InstallSkinButton.Name = "InstallSkinButton"
        Me.InstallSkinButton.Size = New System.Drawing.Size(227, 31)
        Me.InstallSkinButton.TabIndex = 26
        Me.InstallSkinButton.Text = "INSTALL SKIN"
        Me.InstallSkinButton.UseVisualStyleBackColor = False
        '
        'WeaponName
        '
        Me.WeaponName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WeaponName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeaponName.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeaponName.FormattingEnabled = True
        Me.WeaponName.ItemHeight = 11
        Me.WeaponName.Items.AddRange(New Object() {"Glock", "USP", "Sig P228", "Desert Eagle", "Dual Elites", "Five-Seven", "M3", "XM1014", "TMP", "MAC-10", "MP5", "UMP45", "P90", "Galil", "FAMAS", "AK-47", "M4A1", "AUG", "Sig 552", "Sig 550", "G3/SG-1", "Scout", "AWP", "M249", "ARTIC", "GIGN", "GSG9", "GUERILLA", "LEET", "SAS", "TERROR", "URBAN", "VIP"})
        Me.WeaponName.Location = New System.Drawing.Point(15, 490)
        Me.WeaponName.Name = "WeaponName"
        Me.WeaponName.Size = New System.Drawing.Size(132, 143)
        Me.WeaponName.TabIndex = 27
        '
        'View
        '
        Me.View.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.View.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.View.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View.FormattingEnabled = True
        Me.View.ItemHeight = 11
        Me.View.Items.AddRange(New Object() {"P - Player", "V - First Person View", "W - World", "PLAYER MODEL"})
        Me.View.Location = New System.Drawing.Point(153, 490)
        Me.View.Name = "View"
        Me.View.Size = New System.Drawing.Size(109, 46)
        Me.View.TabIndex = 28
        '
        'lblWeaponName
        '
        Me.lblWeaponName.AutoSize = True
        Me.lblWeaponName.BackColor = System.Drawing.Color.Transparent
        Me.lblWeaponName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeaponName.ForeColor = System.Drawing.Color.White
        Me.lblWeaponName.Location = New System.Drawing.Point(12, 467)
        Me.lblWeaponName.Name = "lblWeaponName"
        Me.lblWeaponName.Size = New System.Drawing.Size(137, 14)
        Me.lblWeaponName.TabIndex = 29
        Me.lblWeaponName.Text = "Weapon Name or Player"
        '
        'lblWeaponView
        '
        Me.lblWeaponView.AutoSize = True
        Me.lblWeaponView.BackColor = System.Drawing.Color.Transparent
        Me.lblWeaponView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeaponView.ForeColor = System.Drawing.Color.White
        Me.lblWeaponView.Location = New System.Drawing.Point(155, 467)
        Me.lblWeaponView.Name = "lblWeaponView"
        Me.lblWeaponView.Size = New System.Drawing.Size(82, 14)
        Me.lblWeaponView.TabIndex = 30
        Me.lblWeaponView.Text = "Weapon View"
        '
        'QuitButton
        '
        Me.QuitButton.BackColor = System.Drawing.Color.Transparent
        Me.QuitButton.BackgroundImage = CType(resources.GetObject("QuitButton.BackgroundImage"), System.Drawing.Image)
        Me.QuitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuitButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuitButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuitButton.Image = CType(resources.GetObject("QuitButton.Image"), System.Drawing.Image)
        Me.QuitButton.Location = New System.Drawing.Point(153, 617)
        Me.QuitButton.Name = "QuitButton"
        Me.QuitButton.Size = New System.Drawing.Size(227, 20)
        Me.QuitButton.TabIndex = 31
        Me.QuitButton.Text = "Quit"
        Me.QuitButton.UseVisualStyleBackColor = False
        '
        'BottomPicture
        '
        Me.BottomPicture.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BottomPicture.BackColor = System.Drawing.Color.Transparent
        Me.BottomPicture.Image = CType(resources.GetObject("BottomPicture.Image"), System.Drawing.Image)
        Me.BottomPicture.Location = New System.Drawing.Point(0, 643)
        Me.BottomPicture.MaximumSize = New System.Drawing.Size(400, 10)
        Me.BottomPicture.MinimumSize = New System.Drawing.Size(400, 10)
        Me.BottomPicture.Name = "BottomPicture"
        Me.BottomPicture.Size = New System.Drawing.Size(400, 10)
        Me.BottomPicture.TabIndex = 2
        Me.BottomPicture.TabStop = False
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.BackgroundImage = CType(resources.GetObject("HelpButton.BackgroundImage"), System.Drawing.Image)
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpButton.Image = CType(resources.GetObject("HelpButton.Image"), System.Drawing.Image)
        Me.HelpButton.Location = New System.Drawing.Point(153, 591)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(227, 20)
        Me.HelpButton.TabIndex = 32
        Me.HelpButton.Text = "Help"
        Me.HelpButton.UseVisualStyleBackColor = False
        '
        'Logo
        '
        Me.Logo.BackColor = System.Drawing.Color.Transparent
        Me.Logo.BackgroundImage = My.Resources.Resources.SKININSTALLER
        Me.Logo.ErrorImage = My.Resources.Resources.SKININSTALLER
        Me.Logo.Image = My.Resources.Resources.SKININSTALLER
        Me.Logo.InitialImage = My.Resources.Resources.SKININSTALLER
        Me.Logo.Location = New System.Drawing.Point(0, 0)
        Me.Logo.MaximumSize = New System.Drawing.Size(400, 50)
        Me.Logo.MinimumSize = New System.Drawing.Size(400, 50)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(400, 50)
        Me.Logo.TabIndex = 0
        Me.Logo.TabStop = False
        '
        'lblPlayerModelNote
        '
        Me.lblPlayerModelNote.BackColor = System.Drawing.Color.Transparent
        Me.lblPlayerModelNote.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayerModelNote.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblPlayerModelNote.Location = New System.Drawing.Point(268, 466)
        Me.lblPlayerModelNote.Name = "lblPlayerModelNote"
        Me.lblPlayerModelNote.Size = New System.Drawing.Size(107, 70)
        Me.lblPlayerModelNote.TabIndex = 33
        Me.lblPlayerModelNote.Text = "* If installing a player model, ex. the ct characters. Then choose PLAYER MODEL f" & _
            "or the view"
        '
        'SkinInstallerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background
        Me.ClientSize = New System.Drawing.Size(392, 655)
        Me.Controls.Add(Me.lblPlayerModelNote)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.QuitButton)
        Me.Controls.Add(Me.lblWeaponView)
        Me.Controls.Add(Me.lblWeaponName)
        Me.Controls.Add(Me.View)
        Me.Controls.Add(Me.WeaponName)
        Me.Controls.Add(Me.InstallSkinButton)
        Me.Controls.Add(Me.lblStepTwoSeparator)
        Me.Controls.Add(Me.SkinBrowse)
        Me.Controls.Add(Me.SkinLocation)
        Me.Controls.Add(Me.lblLocationSkin)
        Me.Controls.Add(Me.lblStepTwoText)
        Me.Controls.Add(Me.lblStepTwo)
        Me.Controls.Add(Me.lblStepOneSeparator)
        Me.Controls.Add(Me.ModelFolderBrowse)
        Me.Controls.Add(Me.ModelFolderText)
        Me.Controls.Add(Me.CreateModelsFolder)
        Me.Controls.Add(Me.lblStepOneText2)
        Me.Controls.Add(Me.lblModelFolderExample)
        Me.Controls.Add(Me.lblStepOneText1)
        Me.Controls.Add(Me.lblStepOne)
        Me.Controls.Add(Me.lblIntroSeparator)
        Me.Controls.Add(Me.BottomPicture)
        Me.Controls.Add(Me.lblIntro)
        Me.Controls.Add(Me.Logo)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 693)
        Me.MinimumSize = New System.Drawing.Size(400, 693)
        Me.Name = "SkinInstallerForm"
        Me.ShowIcon = False
        Me.Text = "CS 1.6 Skin Installer [Beta 2.0]"
        CType(Me.BottomPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblIntro As System.Windows.Forms.Label
    Friend WithEvents BottomPicture As System.Windows.Forms.PictureBox
    Friend WithEvents lblIntroSeparator As System.Windows.Forms.Label
    Friend WithEvents ModelFolderBrowse As System.Windows.Forms.Button
    Friend WithEvents ModelFolderText As System.Windows.Forms.TextBox
    Friend WithEvents CreateModelsFolder As System.Windows.Forms.Button
    Friend WithEvents lblStepOneText2 As System.Windows.Forms.Label
    Public WithEvents lblModelFolderExample As System.Windows.Forms.Label
    Friend WithEvents lblStepOneText1 As System.Windows.Forms.Label
    Friend WithEvents lblStepOne As System.Windows.Forms.Label
    Friend WithEvents lblStepOneSeparator As System.Windows.Forms.Label
    Friend WithEvents SkinBrowse As System.Windows.Forms.Button
    Friend WithEvents SkinLocation As System.Windows.Forms.TextBox
    Friend WithEvents lblLocationSkin As System.Windows.Forms.Label
    Friend WithEvents lblStepTwoText As System.Windows.Forms.Label
    Friend WithEvents lblStepTwo As System.Windows.Forms.Label
    Friend WithEvents lblStepTwoSeparator As System.Windows.Forms.Label
    Friend WithEvents ModelFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SkinDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents InstallSkinButton As System.Windows.Forms.Button
    Friend WithEvents WeaponName As System.Windows.Forms.ListBox
    Friend WithEvents View As System.Windows.Forms.ListBox
    Friend WithEvents lblWeaponName As System.Windows.Forms.Label
    Friend WithEvents lblWeaponView As System.Windows.Forms.Label
    Friend WithEvents QuitButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents lblPlayerModelNote As System.Windows.Forms.Label

End Class
