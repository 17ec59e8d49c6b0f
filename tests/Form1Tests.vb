''' <summary>
''' Drives Form1 as the program shows it, in a folder of its own where the Windows paths that the
''' form checks are plain file names.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Const EduX86 = "C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS Edu EV3\"
    Const EduPF = "C:\Program Files\LEGO Software\LEGO MINDSTORMS Edu EV3\"
    Const HomeX86 = "C:\Program Files (x86)\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\"
    Const HomePF = "C:\Program Files\LEGO Software\LEGO MINDSTORMS EV3 Home Edition\"
    Const EnabledIni = "[MindstormsEV3]" & vbLf & "DeveloperMode=True" & vbLf
    Const DisabledIni = "[MindstormsEV3]" & vbLf & "DeveloperMode=False" & vbLf

    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the working directory from
    ''' before the test moved it, and Dispose puts it back.
    ''' </summary>
    ReadOnly previousFolder As String = Environment.CurrentDirectory
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own randomly named folder.
    ''' </summary>
    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Dim form As Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is Nothing when Start never ran.
        If form IsNot Nothing Then form.Dispose()
        Environment.CurrentDirectory = previousFolder
        ' The working directory is restored first, so the folder being deleted is no longer
        ' current.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Lays out the given installations, then shows the form, which raises Load.</summary>
    Private Sub Start(ParamArray installed As String())
        ' Each installation is marked only by an empty MindstormsEV3.exe; the installation
        ' folder's path ends in a backslash, so plain concatenation forms the file path.
        For Each installFolder In installed
            File.WriteAllText(installFolder & "MindstormsEV3.exe", "")
        Next
        form = New Form1()
        form.Show()
    End Sub

    Private Function Radio(name As String) As RadioButton
        Return CType(form.Controls.Find(name, True)(0), RadioButton)
    End Function

    ''' <summary>Clicks a button; a timer closes the message box that the click opens.</summary>
    Private Sub Click(name As String)
        ' A Windows Forms timer ticks on the UI thread through the message loop that the modal box
        ' runs, so Tick fires while PerformClick is still blocked and closes every open form
        ' except the one under test.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open In Application.OpenForms.Cast(Of Form).ToList()
                                        If open IsNot form Then open.Close()
                                    Next
                                End Sub
        closer.Start()
        CType(form.Controls.Find(name, True)(0), Button).PerformClick()
        ' Disposing after the click returns stops any further ticks.
        closer.Dispose()
    End Sub

    ''' <summary>
    ''' The two-installation cases show the preference regardless of write order: Education wins
    ''' over Home, and the (x86) folder wins over the plain one. For example, HomeX86 with EduPF
    ''' reports Education x86. The status text, with its full-width colon, must match exactly.
    ''' </summary>
    <Theory>
    <InlineData("Environment Detect：EV3 Education x64", True, EduX86)>
    <InlineData("Environment Detect：EV3 Education x86", True, EduPF)>
    <InlineData("Environment Detect：EV3 Home x64", False, HomeX86)>
    <InlineData("Environment Detect：EV3 Home x86", False, HomePF)>
    <InlineData("Environment Detect：EV3 Education x86", True, HomeX86, EduPF)>
    <InlineData("Environment Detect：EV3 Education x64", True, EduPF, EduX86)>
    <InlineData("Environment Detect：EV3 Home x64", False, HomePF, HomeX86)>
    Public Sub LoadDetectsTheFirstInstallationFound(status As String, education As Boolean, ParamArray installed As String())
        Start(installed)

        Dim strip = CType(form.Controls.Find("StatusStrip1", True)(0), StatusStrip)
        Assert.Equal(status, strip.Items("ToolStripStatusLabel2").Text)
        Assert.Equal(education, Radio("EDU_RD").Checked)
        Assert.Equal(Not education, Radio("RTL_RD").Checked)
    End Sub

    <Fact>
    Public Sub EnableWritesTheEnabledPresetBesideTheInstallation()
        Start(HomePF)
        Click("ON_BTN")
        Assert.Equal(EnabledIni, File.ReadAllText(HomePF & "MindstormsEV3.ini"))
    End Sub

    <Fact>
    Public Sub DisableWritesTheDisabledPresetBesideTheInstallation()
        Start(EduX86)
        Click("OFF_BTN")
        Assert.Equal(DisabledIni, File.ReadAllText(EduX86 & "MindstormsEV3.ini"))
    End Sub

    <Fact>
    Public Sub ChoosingAnEditionPointsTheButtonsAtItsInstallation()
        Start(EduPF, HomeX86)

        ' Checking a radio button alone must retarget the buttons, and the next assertion proves
        ' the Education folder received no file.
        Radio("RTL_RD").Checked = True
        Click("ON_BTN")
        Assert.Equal(EnabledIni, File.ReadAllText(HomeX86 & "MindstormsEV3.ini"))
        Assert.False(File.Exists(EduPF & "MindstormsEV3.ini"))

        Radio("EDU_RD").Checked = True
        Click("OFF_BTN")
        Assert.Equal(DisabledIni, File.ReadAllText(EduPF & "MindstormsEV3.ini"))
    End Sub
End Class
