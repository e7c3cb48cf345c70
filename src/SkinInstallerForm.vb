''' <summary>
''' Copies a chosen skin file into a model folder under a name built from two list selections. The
''' folder path comes from the browse dialog or from typing in the text box, and the skin path comes
''' from the file dialog. Both paths are kept in fields, but the install reads the folder again from
''' the text box, so a typed edit wins over the last browse. On install, the weapon or player list
''' gives a file name and the view list gives a prefix or subfolder, and the two are joined under
''' the folder to make the copy target. The quit handler ends the process outright with End.
''' </summary>
Public Class SkinInstallerForm
    ''' <summary>
    ''' These values outlive a click. Weapon and WeaponView change only when a list item matches, so
    ''' the install asks for a weapon and a view to be selected before it uses them.
    ''' </summary>
    Dim ModelFolder As String
    Dim Skin As String
    Dim Weapon As String
    Dim WeaponView As String


    Private Sub IntroExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub


    Private Sub IntroContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ModelFolderText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelFolderText.TextChanged
        ' The title bar mirrors the folder text on every keystroke, so it shows the path the
        ' install will read.
        Me.Text = ModelFolderText.Text
    End Sub

    Private Sub ModelFolderBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelFolderBrowse.Click
        ' The dialog result is not checked, so after a cancel SelectedPath keeps its earlier
        ' value, and that value is copied into the box and the field.
        ModelFolderDialog.ShowDialog()
        ModelFolderText.Text = ModelFolderDialog.SelectedPath
        ModelFolder = ModelFolderText.Text
        MsgBox("Your Model Folder Location Is:" & vbCrLf & ModelFolder)
    End Sub

    Private Sub CreateModelsFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateModelsFolder.Click
        ' Only the path text is built here, and no directory is created: a last browse of
        ' D:\Games\mod gives D:\Games\mod\models. It builds on the dialog's last path, not on what
        ' is typed in the box.
        ModelFolderText.Text = ModelFolderDialog.SelectedPath & "\models"
        ModelFolder = ModelFolderText.Text

    End Sub


    Private Sub SkinBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkinBrowse.Click
        SkinDialog.ShowDialog()
        ' As with the folder, the dialog result is not checked, so Skin takes whatever FileName
        ' holds once the dialog closes.
        SkinLocation.Text = SkinDialog.FileName
        Skin = SkinLocation.Text
        MsgBox("Your Skin Location is:" & vbCrLf + Skin)

    End Sub

    Private Sub SkinLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkinLocation.TextChanged

    End Sub

    Private Sub InstallSkinButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallSkinButton.Click
        'Link The Final Path Variables
        ModelFolder = ModelFolderText.Text
        ' OrElse stops at the first test that fails. File.Exists returns False when Skin was never
        ' set, so a skin that was never browsed also blocks the copy. Each list needs a selection,
        ' but the selected text need not match any mapping below.
        If Not IO.File.Exists(Skin) OrElse ModelFolder = "" OrElse WeaponName.SelectedItem Is Nothing OrElse View.SelectedItem Is Nothing Then
            MsgBox("Please choose your model folder, your skin, a weapon or player and a view first.")
            Exit Sub
        End If
        'Link The WeaponName ListBox and add the Extension
        If WeaponName.SelectedItem = "Glock" Then Weapon = "glock18.mdl"
        If WeaponName.SelectedItem = "USP" Then Weapon = "usp.mdl"
        If WeaponName.SelectedItem = "Sig P228" Then Weapon = "p228.mdl"
        If WeaponName.SelectedItem = "Desert Eagle" Then Weapon = "deagle.mdl"
        If WeaponName.SelectedItem = "Dual Elites" Then Weapon = "elite.mdl"
        If WeaponName.SelectedItem = "Five-Seven" Then Weapon = "fiveseven.mdl"
        If WeaponName.SelectedItem = "M3" Then Weapon = "M3.mdl"
        If WeaponName.SelectedItem = "XM1014" Then Weapon = "XM1014.mdl"
        If WeaponName.SelectedItem = "TMP" Then Weapon = "TMP.mdl"
        If WeaponName.SelectedItem = "MAC-10" Then Weapon = "mac10.mdl"
        If WeaponName.SelectedItem = "MP5" Then Weapon = "mp5.mdl"
        If WeaponName.SelectedItem = "UMP45" Then Weapon = "ump45.mdl"
        If WeaponName.SelectedItem = "P90" Then Weapon = "p90.mdl"
        If WeaponName.SelectedItem = "Galil" Then Weapon = "galil.mdl"
        If WeaponName.SelectedItem = "FAMAS" Then Weapon = "famas.mdl"
        If WeaponName.SelectedItem = "AK-47" Then Weapon = "ak47.mdl"
        If WeaponName.SelectedItem = "M4A1" Then Weapon = "m4a1.mdl"
        If WeaponName.SelectedItem = "AUG" Then Weapon = "aug.mdl"
        If WeaponName.SelectedItem = "Sig 552" Then Weapon = "sg552.mdl"
        If WeaponName.SelectedItem = "Sig 550" Then Weapon = "sg550.mdl"
        If WeaponName.SelectedItem = "G3/SG-1" Then Weapon = "g3sg1.mdl"
        If WeaponName.SelectedItem = "Scout" Then Weapon = "scout.mdl"
        If WeaponName.SelectedItem = "AWP" Then Weapon = "awp.mdl"
        If WeaponName.SelectedItem = "M249" Then Weapon = "M249.mdl"
        ' The player model entries carry their own subfolder, so GIGN with the PLAYER MODEL view
        ' resolves to ModelFolder\player\gign\gign.mdl. Any pairing of list entries is accepted,
        ' so AK-47 with PLAYER MODEL gives ModelFolder\player\ak47.mdl.
        If WeaponName.SelectedItem = "ARTIC" Then Weapon = "artic\artic.mdl"
        If WeaponName.SelectedItem = "GIGN" Then Weapon = "gign\gign.mdl"
        If WeaponName.SelectedItem = "GSG9" Then Weapon = "gsg9\gsg9.mdl"
        If WeaponName.SelectedItem = "GUERILLA" Then Weapon = "guerilla\guerilla.mdl"
        If WeaponName.SelectedItem = "LEET" Then Weapon = "leet\leet.mdl"
        If WeaponName.SelectedItem = "SAS" Then Weapon = "sas\sas.mdl"
        If WeaponName.SelectedItem = "TERROR" Then Weapon = "terror\terror.mdl"
        If WeaponName.SelectedItem = "URBAN" Then Weapon = "urban\urban.mdl"
        If WeaponName.SelectedItem = "VIP" Then Weapon = "vip\vip.mdl"
        'Link The View ListBox and add the Prefix
        ' The prefix is joined straight onto the file name: W - World with AK-47 copies to
        ' ModelFolder\w_ak47.mdl.
        If View.SelectedItem = "P - Player" Then WeaponView = "p_"
        If View.SelectedItem = "W - World" Then WeaponView = "w_"
        If View.SelectedItem = "V - First Person View" Then WeaponView = "v_"
        ' Unlike the one-letter prefixes, this adds a folder level, so it lines up only with the
        ' entries that begin with their own folder name.
        If View.SelectedItem = "PLAYER MODEL" Then WeaponView = "player\"
        'Install the Skin
        ' AllDialogs shows the Windows progress and overwrite prompts, and DoNothing makes a
        ' cancel return quietly rather than throw.
        My.Computer.FileSystem.CopyFile(Skin, ModelFolder + "\" + WeaponView + Weapon, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
    End Sub

    ''' <summary>
    ''' Left empty because both list selections are read only when Install is clicked, not as they
    ''' change.
    ''' </summary>
    Private Sub WeaponName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeaponName.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' End stops the process as soon as the message box is closed, without running the form's
    ''' closing events.
    ''' </summary>
    Private Sub QuitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitButton.Click
        MsgBox("Skin Installer Beta 2.0B by CybeTec" & vbCrLf & "Copyright 2006 CybeTec")
        End
    End Sub


    Private Sub View_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles View.SelectedIndexChanged

    End Sub

    Private Sub Progress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblStepTwoSeparator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStepTwoSeparator.Click

    End Sub

    Private Sub lblStepTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStepTwo.Click

    End Sub

    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        ' Help shows only a message box pointing to an online tutorial, and no other action
        ' follows.
        MsgBox("HELP" & vbCrLf & "For help on using this tool, please visit" & vbCrLf & "http://www.fpsbanana.com/tuts/2062")
    End Sub
End Class
