<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Walks the wizard through the default instances, as the program itself joins its pages.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' The same default-instance collection the pages use when they call Form2.Show or read
    ''' SETTINGS, so tests drive exactly the instances the wizard shows.
    ''' </summary>
    Private ReadOnly Forms As MyProject.MyForms = MyProject.Forms

    ''' <summary>
    ''' Runs after each test and disposes every open form, so the next test gets freshly built
    ''' default instances; ToList copies the list first because disposing forms changes
    ''' Application.OpenForms while it is being walked.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Reaches the licence page the way a user does, by clicking Suivant on the welcome page.
    ''' </summary>
    Private Function LicencePage() As Install.Form2
        Forms.Form1.Show()
        Forms.Form1.Button1.PerformClick()
        Return Forms.Form2
    End Function

    <Fact>
    Public Sub WelcomePageNamesTheGameWithSettingsTitleBackgroundAndIcon()
        Forms.Form1.Show()
        Assert.Equal("Bienvenue dans I'assistant de configuration jeu MonJeu.", Forms.Form1.Label1.Text)
        Assert.Equal("MonJeu 1.0", Forms.Form1.Text)
        Assert.Same(Forms.SETTINGS.Background.Image, Forms.Form1.BackgroundImage)
        Assert.Same(Forms.SETTINGS.Icon, Forms.Form1.Icon)
    End Sub

    <Fact>
    Public Sub SuivantHidesWelcomeAndShowsLicence()
        Dim page = LicencePage()
        Assert.False(Forms.Form1.Visible)
        Assert.True(page.Visible)
        Assert.StartsWith("CONTRAT DE LICENCE", page.RichTextBox1.Text)
        Assert.Equal("MonJeu 1.0", page.Text)
    End Sub

    <Fact>
    Public Sub LicenceSuivantWaitsForAcceptanceThatCannotBeWithdrawn()
        Dim page = LicencePage()
        Assert.False(page.Button1.Enabled)
        page.RadioButton1.Checked = True
        Assert.True(page.Button1.Enabled)
        ' Unchecking is expected to have no effect: once accepted, the licence stays accepted.
        page.RadioButton1.Checked = False
        Assert.True(page.RadioButton1.Checked)
    End Sub

    <Fact>
    Public Sub PrecedentShowsTheSameWelcomePageNamingTheGameOnce()
        Dim welcome = Forms.Form1
        LicencePage().Button3.PerformClick()
        Assert.Same(welcome, Forms.Form1)
        Assert.True(welcome.Visible)
        Assert.False(Forms.Form2.Visible)
        Assert.Equal("L'assistant vous guidera à travers processus d'installation jeu MonJeu.", welcome.Label2.Text)
    End Sub

    ''' <summary>
    ''' Accepts the licence and clicks Suivant. The folder is written after that click, so it
    ''' replaces the Program Files path that Form3's Load fills in once the page is shown.
    ''' </summary>
    Private Function InstallPage(folder As String) As Install.Form3
        Dim page = LicencePage()
        page.RadioButton1.Checked = True
        page.Button1.PerformClick()
        Forms.Form3.TextBox1.Text = folder
        Return Forms.Form3
    End Function

    <Fact>
    Public Sub InstallerCopiesTheJeuFolderAndSaysItIsDone()
        Dim jeu = IO.Path.Combine(Application.StartupPath, "Jeu")
        Dim target = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        ' Form3 copies the Jeu folder beside the executable; the nested data file checks that
        ' subfolders are copied too.
        IO.Directory.CreateDirectory(IO.Path.Combine(jeu, "data"))
        IO.File.WriteAllText(IO.Path.Combine(jeu, "jeu.txt"), "jeu")
        IO.File.WriteAllText(IO.Path.Combine(jeu, "data", "niveau.txt"), "niveau")
        Try
            Dim page = InstallPage(target)
            Assert.False(Forms.Form2.Visible)
            page.Button1.PerformClick()
            Assert.Equal("jeu", IO.File.ReadAllText(IO.Path.Combine(target, "jeu.txt")))
            Assert.Equal("niveau", IO.File.ReadAllText(IO.Path.Combine(target, "data", "niveau.txt")))
            Assert.Equal("L'installation du jeu MonJeu est terminée.", page.Label1.Text)
            Assert.Equal("Terminer", page.Button1.Text)
            ' The button now reads Terminer, so this click calls Application.Exit, which closes
            ' every form.
            page.Button1.PerformClick()
            Assert.Empty(Application.OpenForms)
        Finally
            ' The cleanup runs whether the assertions pass or fail; the target is checked first
            ' because a failed copy may never have created it.
            IO.Directory.Delete(jeu, True)
            If IO.Directory.Exists(target) Then IO.Directory.Delete(target, True)
        End Try
    End Sub

    <Fact>
    Public Sub InstallerWithoutFolderShowsTheErrorAndStays()
        ' CopyDirectory rejects an empty target path, so the Catch puts the exception message in
        ' Label1 and the button keeps the text Installer.
        Dim page = InstallPage("")
        Dim prompt = page.Label1.Text
        page.Button1.PerformClick()
        Assert.True(page.Visible)
        Assert.Equal("Installer", page.Button1.Text)
        Assert.NotEqual(prompt, page.Label1.Text)
        Assert.DoesNotContain("terminée", page.Label1.Text)
    End Sub

    <Fact>
    Public Sub AnnulerShowsTheConfirmationAndNonLeavesThePage()
        Dim page = LicencePage()
        ' Annuler opens Form7 without closing the licence page, and Non then closes only Form7.
        page.Button2.PerformClick()
        Assert.True(Forms.Form7.Visible)
        Assert.True(page.Visible)
        Forms.Form7.Button2.PerformClick()
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Install.Form7)
        Assert.True(page.Visible)
    End Sub

    <Fact>
    Public Sub OuiClosesEveryForm()
        LicencePage().Button2.PerformClick()
        Forms.Form7.Button1.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub PagesReadTheConfigurationSetInSettings()
        ' Form3's Load joins Gamename and Vers with no separator, so "AutreJeu" followed by Vers "
        ' 1.0" gives the title "AutreJeu 1.0".
        Forms.SETTINGS.Gamename.Text = "AutreJeu"
        Try
            Forms.Form3.Show()
            Assert.Equal("AutreJeu 1.0", Forms.Form3.Text)
            Assert.Equal(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "AutreJeu"), Forms.Form3.TextBox1.Text)
        Finally
            ' Disposing SETTINGS makes the next access build a new default instance from the
            ' designer values, so later tests see MonJeu again.
            Forms.SETTINGS.Dispose()
        End Try
    End Sub
End Class
