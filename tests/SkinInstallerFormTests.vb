Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Skin_Installer
Imports Xunit

''' <summary>
''' Opens the form the way the program's start does, through My.Application's OnCreateMainForm.
''' </summary>
Friend Class StartProbe
    Inherits Skin_Installer.My.MyApplication

    Friend Function CreateMainForm() As SkinInstallerForm
        OnCreateMainForm()
        ' OnCreateMainForm fills MainForm with the start form, and the cast throws
        ' InvalidCastException if that form is not a SkinInstallerForm.
        Dim form = CType(MainForm, SkinInstallerForm)
        ' Show raises the form's Load event, so whatever the form sets up there is in place before
        ' a test reads its controls.
        form.Show()
        Return form
    End Function
End Class

Public Class SkinInstallerFormTests
    Private Shared Function NewFolder() As String
        ' A random name under the temp folder gives each call a new, empty folder, which the
        ' emptiness checks below depend on.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' Skin is set only by the Browse button's modal dialog, so the tests set it as that button does.
    Private Shared Function NewSkin(ByVal form As SkinInstallerForm) As Byte()
        Dim skinFile = Path.Combine(NewFolder(), "skin.mdl")
        Dim bytes = New Byte() {1, 2, 3, 4}
        File.WriteAllBytes(skinFile, bytes)
        ' The private instance field is found by its name, so renaming Skin makes GetField return
        ' Nothing and SetValue throw.
        GetType(SkinInstallerForm).GetField("Skin", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, skinFile)
        ' The written bytes are returned so a test can compare an installed copy with them.
        Return bytes
    End Function

    Private Shared Sub Choose(ByVal form As SkinInstallerForm, ByVal folder As String, ByVal weapon As String, ByVal view As String)
        form.ModelFolderText.Text = folder
        form.WeaponName.SelectedItem = weapon
        form.View.SelectedItem = view
    End Sub

    Private Shared Sub Install(ByVal form As SkinInstallerForm, ByVal folder As String, ByVal weapon As String, ByVal view As String)
        Choose(form, folder, weapon, view)
        ' PerformClick runs the button's Click handler on this thread and returns only after it
        ' finishes.
        form.InstallSkinButton.PerformClick()
    End Sub

    ' Clicks the button and closes the message box that the click opens; tells whether one opened.
    Private Shared Function ClickClosingMessageBox(ByVal button As Button) As Boolean
        Dim shown = False
        ' A Windows Forms timer ticks on this thread, so Tick can run only while messages are
        ' pumped, such as inside a modal loop the click opens.
        Using timer = New Timer() With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       ' ToList takes a copy first, because closing a form removes
                                       ' it from OpenForms during the loop.
                                       For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                                           shown = True
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub Start_OpensTheFormWithItsTextsAndImages()
        Using form = New StartProbe().CreateMainForm()
            Assert.False(String.IsNullOrEmpty(form.lblIntro.Text))
            Assert.False(String.IsNullOrEmpty(form.lblStepOneText2.Text))
            Assert.False(String.IsNullOrEmpty(form.lblStepTwoText.Text))
            Assert.NotNull(form.Logo.Image)
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.InstallSkinButton.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub CreateModelsFolder_AddsModelsToTheLastPickedFolder_AndTitleShowsIt()
        Using form = New StartProbe().CreateMainForm()
            Dim folder = NewFolder()
            form.ModelFolderDialog.SelectedPath = folder
            form.CreateModelsFolder.PerformClick()
            ' For a picked folder such as C:\Temp\abc the expected text is C:\Temp\abc\models,
            ' built with a backslash.
            Assert.Equal(folder & "\models", form.ModelFolderText.Text)
            Assert.Equal(folder & "\models", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InstallSkin_CopiesTheSkinUnderTheWeaponOrPlayerFileName()
        Using form = New StartProbe().CreateMainForm()
            Dim bytes = NewSkin(form)
            Dim folder = NewFolder()
            Install(form, folder, "AK-47", "W - World")
            Assert.Equal(bytes, File.ReadAllBytes(Path.Combine(folder, "w_ak47.mdl")))

            ' The same folder is reused: the player model goes two subfolders down, as
            ' player\gign\gign.mdl.
            Install(form, folder, "GIGN", "PLAYER MODEL")
            Assert.Equal(bytes, File.ReadAllBytes(Path.Combine(folder, "player", "gign", "gign.mdl")))
        End Using
    End Sub

    <Fact>
    Public Sub InstallSkin_WithoutSkinWeaponViewOrFolder_CopiesNothingAndSaysSo()
        Using form = New StartProbe().CreateMainForm()
            Dim folder = NewFolder()
            Choose(form, folder, "AWP", "V - First Person View")
            ' No skin has been set yet, so the click must only show a message and leave the folder
            ' empty.
            Assert.True(ClickClosingMessageBox(form.InstallSkinButton))
            Assert.Empty(Directory.GetFileSystemEntries(folder))

            NewSkin(form)
            ' With skin, weapon, view and folder all set, this click installs into the first
            ' folder, so a new folder is taken for the next check.
            form.InstallSkinButton.PerformClick()
            folder = NewFolder()
            form.ModelFolderText.Text = folder
            ' ClearSelected leaves the weapon and view lists with nothing selected.
            form.WeaponName.ClearSelected()
            form.View.ClearSelected()
            Assert.True(ClickClosingMessageBox(form.InstallSkinButton))
            Assert.Empty(Directory.GetFileSystemEntries(folder))

            ' With an empty folder there is nothing on disk to check, so only the message box is
            ' asserted.
            Choose(form, "", "M249", "P - Player")
            Assert.True(ClickClosingMessageBox(form.InstallSkinButton))
        End Using
    End Sub
End Class
