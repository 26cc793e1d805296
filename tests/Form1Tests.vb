''' <summary>
''' These tests drive Form1 through its buttons and link labels while Dialogs answers each modal box
''' in turn, then check the form's controls, the files written into a temporary game folder, and the
''' pages logged by the browser script that Game.RecordPages installs. Each test builds its own
''' folder with Game.Folder, and a GTA5.exe appears only when RightVersion or WrongVersion is
''' passed. Click returns the boxes' texts in the order they opened, so queued answers must follow
''' that order. Tests run one at a time, because BROWSER is process-wide state.
''' </summary>
Public Class Form1Tests

    ''' <summary>Clicks the button with the answers queued, and returns what the boxes said.</summary>
    Private Shared Function Click(button As Button, ParamArray answers As String()) As List(Of String)
        ' The Dialogs timer is already running when PerformClick starts, and a modal box keeps
        ' pumping messages, so the timer ticks inside that loop and answers the box; PerformClick
        ' returns only after every box it opened is gone.
        Using boxes As New Dialogs(answers)
            button.PerformClick()
            ' Seen is read before Dispose, which only disposes the timer, so the returned list
            ' stays complete.
            Return boxes.Seen
        End Using
    End Function

    ''' <summary>
    ''' The default empty path leaves TextBox1 blank, which the install-without-folder test needs;
    ''' the path is set after Show so it is the value present when a test clicks.
    ''' </summary>
    Private Shared Function Opened(Optional path As String = "") As Form1
        Dim form As New Form1()
        form.Show()
        form.TextBox1.Text = path
        Return form
    End Function

    <Fact>
    Public Sub StartOpensTheTrainerWindow()
        Dim texts As String() = Nothing
        ' The first tick, 200 ms after Run starts the message loop, stops the timer so it fires
        ' once, then reads the main form's texts and closes it, which ends Run.
        Using closer As New Windows.Forms.Timer With {.Interval = 200, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        Dim seen = Application.OpenForms.OfType(Of Form1)().Single()
                                        texts = {seen.Text, seen.TextBox2.Text, seen.TextBox3.Text}
                                        seen.Close()
                                    End Sub
            ' Run blocks until the main form closes, so texts is already filled when the assertion
            ' runs.
            Call New Global.GTA_V.My.MyApplication().Run(New String() {})
        End Using
        Assert.Equal({"GTA V Trainer", "1.0.335.2", "----"}, texts)
    End Sub

    <Fact>
    Public Sub ChoosingAGameFolderShowsTheFoundMarkAndChecksTheVersion()
        ' The copied test assembly carries the FileVersion the program looks for in GTA5.exe.
        Dim path = Game.Folder(Game.RightVersion)
        Using form = Opened()
            form.FolderBrowserDialog1.SelectedPath = path
            Assert.Equal({"Browse For Folder"}, Click(form.Button1, "OK"))
            Assert.Equal(path, form.TextBox1.Text)
            Assert.True(form.PictureBox1.Visible)
            Assert.Equal("1.0.335.2", form.TextBox3.Text)
            Assert.Equal(Drawing.Color.Green, form.TextBox3.ForeColor)
            Assert.True(form.Button2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AFolderWithoutTheGameSaysWrongPath()
        Using form = Opened()
            form.FolderBrowserDialog1.SelectedPath = Game.Folder()
            ' The folder dialog and the wrong-path message each take one queued OK.
            Assert.Equal({"Browse For Folder", "Wrong path !"}, Click(form.Button1, "OK", "OK"))
            Assert.False(form.PictureBox1.Visible)
            Assert.Equal("----", form.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongVersionAnsweredNoDisablesInstallUntilTheRightGameIsChosen()
        Using form = Opened()
            form.FolderBrowserDialog1.SelectedPath = Game.Folder(Game.WrongVersion)
            ' The answers go to the folder dialog, the version question and the warning, so
            ' seen(1) is the question and seen(2) the warning.
            Dim seen = Click(form.Button1, "OK", "No", "OK")
            Assert.StartsWith("You have the wrong game version: 1.0.0.0", seen(1))
            Assert.Equal("You can´t install mods !!!!", seen(2))
            Assert.Equal(Drawing.Color.Red, form.TextBox3.ForeColor)
            Assert.False(form.Button2.Enabled)
            ' Picking the right folder afterwards enables Button2 again, so the earlier disabling
            ' does not last.
            form.FolderBrowserDialog1.SelectedPath = Game.Folder(Game.RightVersion)
            Click(form.Button1, "OK")
            Assert.True(form.Button2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongVersionAnsweredYesHandsOverTheDowngradePage()
        ' BROWSER must be set before the click, because xdg-open reads it when it is started.
        Dim log = Game.RecordPages()
        Using form = Opened()
            form.FolderBrowserDialog1.SelectedPath = Game.Folder(Game.WrongVersion)
            ' Only two boxes appear, the folder dialog and the version question; answering Yes
            ' brings no warning.
            Assert.Equal(2, Click(form.Button1, "OK", "Yes").Count)
            Assert.False(form.Button2.Enabled)
        End Using
        ' xdg-open runs the script in its own process, so Pages waits until one line is logged.
        Assert.Equal({"http://modhelp.example/gta-v-trainer/downgrade/"}, Game.Pages(log, 1))
    End Sub

    <Fact>
    Public Sub InstallWithoutAGameFolderWritesNothing()
        Dim path = Game.Folder()
        Using form = Opened()
            form.CheckBox3.Checked = True
            Assert.Equal({"Please select the game path !"}, Click(form.Button2, "OK"))
            form.TextBox1.Text = path
            ' Only one box opens here, so the queued No is never used.
            Assert.Equal({"Wrong path !"}, Click(form.Button2, "OK", "No"))
            Assert.False(form.PictureBox2.Visible)
        End Using
        ' An empty folder shows that neither attempt wrote anything.
        Assert.Empty(Directory.GetFileSystemEntries(path))
    End Sub

    <Fact>
    Public Sub InstallWritesTheLoaderAndEveryTickedModOverOlderFiles()
        Dim path = Game.Folder(Game.RightVersion)
        Directory.CreateDirectory(IO.Path.Combine(path, "scripts"))
        ' A 1000-character main.lua that already exists makes the later byte comparison prove it
        ' was overwritten, not skipped.
        File.WriteAllText(IO.Path.Combine(path, "scripts", "main.lua"), New String("x"c, 1000))
        Using form = Opened(path)
            For Each box In {form.CheckBox1, form.CheckBox3, form.CheckBox4, form.CheckBox5, form.CheckBox6}
                box.Checked = True
            Next
            Assert.StartsWith("The Mods were installed !!!", Assert.Single(Click(form.Button2, "No")))
            Assert.True(form.PictureBox2.Visible)
        End Using
        ' The keys use '/' separators, which Path.Combine accepts on Linux; the list holds the
        ' loader files plus those that the ticked boxes add.
        Dim files As New Dictionary(Of String, Byte()) From {
            {"scripts/main.lua", Global.GTA_V.My.Resources.main}, {"scripts/libs/GUI.lua", Global.GTA_V.My.Resources.GUI},
            {"scripts/addins/basemodule.lua", Global.GTA_V.My.Resources.basemodule}, {"scripts/addins/testmodule.lua", Global.GTA_V.My.Resources.testmodule},
            {"scripts/addins/exampleGUI.lua", Global.GTA_V.My.Resources.exampleGUI}, {"LUA_SDK.asi", Global.GTA_V.My.Resources.LUA_SDK},
            {"dsound.dll", Global.GTA_V.My.Resources.dsound}, {"ScriptHookV.dll", Global.GTA_V.My.Resources.ScriptHookV},
            {"NativeTrainer.asi", Global.GTA_V.My.Resources.NativeTrainer}, {"scripts/addins/godmode.lua", Global.GTA_V.My.Resources.godmode},
            {"scripts/addins/mobileradio.lua", Global.GTA_V.My.Resources.mobileradio},
            {"scripts/addins/defaultradiostation.lua", Global.GTA_V.My.Resources.defaultradiostation}, {"LamarGunner.asi", Global.GTA_V.My.Resources.LamarGunner}}
        For Each file In files
            Assert.Equal(file.Value, IO.File.ReadAllBytes(IO.Path.Combine(path, file.Key)))
        Next
    End Sub

    <Fact>
    Public Sub InstallWithNoModTickedWritesOnlyTheLoader()
        Dim path = Game.Folder(Game.RightVersion)
        Using form = Opened(path)
            Click(form.Button2, "No")
        End Using
        ' Cutting off the folder and its separator gives relative paths, and ordinal sorting makes
        ' the order fixed; GTA5.exe is there because Folder copied it.
        Dim written = Directory.GetFiles(path, "*", SearchOption.AllDirectories).Select(Function(f) f.Substring(path.Length + 1)).OrderBy(Function(f) f, StringComparer.Ordinal)
        Assert.Equal({"GTA5.exe", "LUA_SDK.asi", "scripts/addins/basemodule.lua", "scripts/addins/exampleGUI.lua",
                      "scripts/addins/testmodule.lua", "scripts/libs/GUI.lua", "scripts/main.lua"}, written)
    End Sub

    <Fact>
    Public Sub AFailedLoaderWriteIsReportedAndTheModsAreStillTried()
        Dim path = Game.Folder(Game.RightVersion)
        ' A plain file named scripts blocks creating the scripts directory, so writing the loader
        ' fails.
        File.WriteAllText(IO.Path.Combine(path, "scripts"), "")
        Using form = Opened(path)
            form.CheckBox3.Checked = True
            ' The second box comes after the loader failure, and PictureBox2 stays hidden.
            Assert.Equal({"FAIL BY INSTALLING ASI LOADER, PLEASE INSTALLL MANUAL", "Error, please try again !"},
                         Click(form.Button2, "OK", "OK"))
            Assert.False(form.PictureBox2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AFinishedInstallAnsweredYesHandsOverTheActivationHelp()
        Dim log = Game.RecordPages()
        Using form = Opened(Game.Folder(Game.RightVersion))
            Assert.Single(Click(form.Button2, "Yes"))
        End Using
        Assert.Equal({"http://modhelp.example/gta-v-trainer/trainer-help/"}, Game.Pages(log, 1))
    End Sub

    <Fact>
    Public Sub EachWebsiteLinkHandsOverItsModsPage()
        Dim log = Game.RecordPages()
        Using form = Opened()
            Dim links = {form.LinkLabel2, form.LinkLabel3, form.LinkLabel4, form.LinkLabel5, form.LinkLabel6}
            For i = 0 To links.Length - 1
                ' OnLinkClicked is protected, so reflection raises LinkClicked for each label's
                ' first link without a mouse event.
                GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).
                    Invoke(links(i), {New LinkLabelLinkClickedEventArgs(links(i).Links(0))})
                ' Waiting for i + 1 lines after each click keeps the log in click order, since
                ' each xdg-open appends from its own process.
                Game.Pages(log, i + 1)
            Next
        End Using
        Assert.Equal({"https://www.gta5-mods.com/tools/script-hook-v", "https://www.gta5-mods.com/scripts/godmode-script",
                      "https://www.gta5-mods.com/scripts/mobile-radio", "https://www.gta5-mods.com/scripts/default-radio-station",
                      "http://www.gtainside.com/download.php?do=detail&cat=603&id=72278"}, Game.Pages(log, 5))
    End Sub

    <Fact>
    Public Sub ShowHandsOverTheHelpPage()
        Dim log = Game.RecordPages()
        Using form = Opened()
            ' No Dialogs is set up, so this relies on Button4 opening no modal box.
            form.Button4.PerformClick()
        End Using
        Assert.Equal({"http://modhelp.example/gta-v-trainer/help/"}, Game.Pages(log, 1))
    End Sub
End Class
