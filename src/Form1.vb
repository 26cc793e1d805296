Public Class Form1

    ''' <summary>
    ''' Lets the user pick the game folder. The version check runs only when the folder holds the
    ''' game executable, because GetVersionInfo in ueberpruefen reads that file through TextBox1 and
    ''' would fail on a missing one.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Gta 5 path selection 
        FolderBrowserDialog1.ShowDialog()
        ' The path is stored in TextBox1 before the check, since every later method builds its
        ' file paths from this text.
        Me.TextBox1.Text = FolderBrowserDialog1.SelectedPath
        If My.Computer.FileSystem.FileExists(Me.TextBox1.Text + "\GTA5.exe") Then
            ' PictureBox1 starts hidden in the designer and marks that a folder with the
            ' executable was found.
            Me.PictureBox1.Visible = True
            ueberpruefen()
        Else
            MsgBox("Wrong path !")
        End If

    End Sub



    ''' <summary>
    ''' Installs into the folder held in TextBox1. asiloader first lays down the scripts folders and
    ''' loader files, then each ticked mod is written over any file of the same name.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        'Start Mod installer
        If Me.TextBox1.Text = "" Then
          'GTA 5 path not selected 
            MsgBox("Please select the game path !")

        Else
            If My.Computer.FileSystem.FileExists(Me.TextBox1.Text + "\GTA5.exe") Then
                Me.PictureBox1.Visible = True
                'GTA 5 path correct!
            Else
                MsgBox("Wrong path !")
                'wrong path 
                Exit Sub
            End If
            'BEGIN INSTALL the files



            asiloader()

            ' One Try covers all mod writes, so the first failure skips the remaining mods while
            ' files already written stay in place.
            Try
                'install trainer (NativeTrainer) ASI + dsound DLL 
                If Me.CheckBox1.Checked = True Then

                    ' Each resource is a byte array written whole, from offset 0 for its full
                    ' Length. FileMode.Create truncates an existing file, so reinstalling replaces
                    ' it.
                    Using AUDIO As New IO.FileStream(Me.TextBox1.Text + "\dsound.dll", IO.FileMode.Create)
                        AUDIO.Write(My.Resources.dsound, 0, My.Resources.dsound.Length)
                    End Using
                    ' ScriptHookV.dll and NativeTrainer.asi go into the game root beside the
                    ' executable, next to dsound.dll.
                    Using scripthook As New IO.FileStream(Me.TextBox1.Text + "\ScriptHookV.dll", IO.FileMode.Create)
                        scripthook.Write(My.Resources.ScriptHookV, 0, My.Resources.ScriptHookV.Length)
                    End Using
                    Using nativetrainer As New IO.FileStream(Me.TextBox1.Text + "\NativeTrainer.asi", IO.FileMode.Create)
                        nativetrainer.Write(My.Resources.NativeTrainer, 0, My.Resources.NativeTrainer.Length)
                    End Using
                End If

                'Install godmode 
                If Me.CheckBox3.Checked = True Then
                    ' The lua mods go into scripts\addins, which exists only because asiloader
                    ' created it. If that failed, this FileStream throws and the generic error
                    ' below is shown.
                    Using godmode As New IO.FileStream(Me.TextBox1.Text + "\scripts\addins\godmode.lua", IO.FileMode.Create)
                        godmode.Write(My.Resources.godmode, 0, My.Resources.godmode.Length)
                    End Using
                End If
                'Install mobile Radio 
                If Me.CheckBox4.Checked = True Then
                    Using mobileradio As New IO.FileStream(Me.TextBox1.Text + "\scripts\addins\mobileradio.lua", IO.FileMode.Create)
                        mobileradio.Write(My.Resources.mobileradio, 0, My.Resources.mobileradio.Length)
                    End Using
                End If

                'Install Default Radio Station
                If Me.CheckBox5.Checked = True Then
                    Using defaultradiostation As New IO.FileStream(Me.TextBox1.Text + "\scripts\addins\defaultradiostation.lua", IO.FileMode.Create)
                        defaultradiostation.Write(My.Resources.defaultradiostation, 0, My.Resources.defaultradiostation.Length)
                    End Using

                End If

                'Install "Lamar Gunner"

                If Me.CheckBox6.Checked = True Then
                    Using LamarGunner As New IO.FileStream(Me.TextBox1.Text + "\LamarGunner.asi", IO.FileMode.Create)
                        LamarGunner.Write(My.Resources.LamarGunner, 0, My.Resources.LamarGunner.Length)
                    End Using

                End If

                ' Hiding and then showing leaves the done marker visible after each successful
                ' run, whatever its earlier state.
                Me.PictureBox2.Visible = False
                Me.PictureBox2.Visible = True
                'END INSTALL
                If MessageBox.Show("The Mods were installed !!! Need help to activate ??? ", "The Mods were installed !", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    ' Process.Start with a web address hands it to the shell, which opens it in
                    ' the default browser.
                    Process.Start("http://modhelp.example/gta-v-trainer/trainer-help/")
                End If
            Catch ex As Exception
                MsgBox("Error, please try again !")

            End Try
        End If

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    'INSTALL ASI LOAD to main and lib dirs 
    Public Sub asiloader()
        Try
            ' CreateDirectory also creates missing parents and does not fail when the folder
            ' already exists, so running the installer again still reaches the file writes.
            My.Computer.FileSystem.CreateDirectory(Me.TextBox1.Text + "\scripts")
            My.Computer.FileSystem.CreateDirectory(Me.TextBox1.Text + "\scripts\addins")
            My.Computer.FileSystem.CreateDirectory(Me.TextBox1.Text + "\scripts\libs")
            Using main As New IO.FileStream(Me.TextBox1.Text + "\scripts\main.lua", IO.FileMode.Create)
                main.Write(My.Resources.main, 0, My.Resources.main.Length)
            End Using
            Using GUI As New IO.FileStream(Me.TextBox1.Text + "\scripts\libs\GUI.lua", IO.FileMode.Create)
                GUI.Write(My.Resources.GUI, 0, My.Resources.GUI.Length)
            End Using
            Using basemodule As New IO.FileStream(Me.TextBox1.Text + "\scripts\addins\basemodule.lua", IO.FileMode.Create)
                basemodule.Write(My.Resources.basemodule, 0, My.Resources.basemodule.Length)
            End Using
            Using testmodule As New IO.FileStream(Me.TextBox1.Text + "\scripts\addins\testmodule.lua", IO.FileMode.Create)
                testmodule.Write(My.Resources.testmodule, 0, My.Resources.testmodule.Length)
            End Using
            Using exampleGUI As New IO.FileStream(Me.TextBox1.Text + "\scripts\addins\exampleGUI.lua", IO.FileMode.Create)
                exampleGUI.Write(My.Resources.exampleGUI, 0, My.Resources.exampleGUI.Length)
            End Using
            Using LUA_SDK As New IO.FileStream(Me.TextBox1.Text + "\LUA_SDK.asi", IO.FileMode.Create)
                LUA_SDK.Write(My.Resources.LUA_SDK, 0, My.Resources.LUA_SDK.Length)
            End Using
        Catch ex As Exception

            ' The error is only reported, not rethrown, so Button2_Click carries on with the mod
            ' writes after this returns.
            MsgBox("FAIL BY INSTALLING ASI LOADER, PLEASE INSTALLL MANUAL")
        End Try


    End Sub

    'get game version
    'check game version
    Public Sub ueberpruefen()


        ' Reads the FileVersion string from the executable's version resource and shows it in
        ' TextBox3, beside the required version held in TextBox2.
        Dim versionInfo As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(Me.TextBox1.Text + "\GTA5.exe")
        Dim gameversion As String = versionInfo.FileVersion
        Me.TextBox3.Text = gameversion

        If Me.TextBox2.Text = Me.TextBox3.Text Then
            Me.TextBox3.ForeColor = Color.Green
            Me.TextBox3.BackColor = Color.White
            Me.Button2.Enabled = True
        Else
            Me.TextBox3.ForeColor = Color.Red
            Me.TextBox3.BackColor = Color.White
            ' The required version in this message is written out separately from TextBox2, so
            ' both must be changed together.
            Dim result As DialogResult = MessageBox.Show("You have the wrong game version: " + Me.TextBox3.Text + vbCrLf + " You need the version: 1.0.335.2" + vbCrLf + "Do you want to downgrade ??", "Wrong VERSION !!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' A Yes/No box returns only Yes or No, and both answers disable Install. The matching
            ' branch above enables it again.
            Select Case result
                Case DialogResult.Yes
                    Process.Start("http://modhelp.example/gta-v-trainer/downgrade/")
                    Me.Button2.Enabled = False
                Case DialogResult.No
                    MsgBox("You can´t install mods !!!!")
                    Me.Button2.Enabled = False
            End Select
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each LinkLabel sits on the same row as a mod check box in GroupBox1 and opens that mod's web
    ''' page: LinkLabel2 goes with CheckBox1, and LinkLabel3 to LinkLabel6 go with CheckBox3 to
    ''' CheckBox6.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("https://www.gta5-mods.com/scripts/default-radio-station")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://www.gta5-mods.com/tools/script-hook-v")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://www.gta5-mods.com/scripts/godmode-script")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("https://www.gta5-mods.com/scripts/mobile-radio")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("http://www.gtainside.com/download.php?do=detail&cat=603&id=72278")
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs)
        MsgBox("contact@modhelp.example")

    End Sub

    ''' <summary>
    ''' Opens the help page for the Help group's Show button in the default browser.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("http://modhelp.example/gta-v-trainer/help/")


    End Sub
End Class
