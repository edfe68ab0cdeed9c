Imports System.Diagnostics
Imports System.Drawing
Imports System.Reflection
Imports WindowsApplication4

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test uses the shared frmsplash.DefInstance or the shared settings, so the assembly
''' attribute above turns off parallel runs.
''' </summary>
Public Class SplashTests

    <Fact>
    Public Sub Start_ShowsTheUnregisteredSplash()
        Dim frm = frmsplash.DefInstance
        frm.Show()
        Try
            Assert.Equal("Unregistered version", frm.Text)
            ' With the globals at WindowsApplication4 and 1.0, the label starts
            ' "WindowsApplication4V 1.0 - Unregistered", with no space before the V.
            Assert.Equal(program_name & "V " & reg_version & " - Unregistered Copyright Contoso Tools", frm.lbcopyright.Text)
            Assert.Contains("registered copy of " & program_name & ".", frm.lbpurchase.Text)
            ' The date label must show the assembly file's last write time in the current
            ' culture's short date form.
            Assert.Equal(IO.File.GetLastWriteTime(GetType(frmsplash).Assembly.Location).ToShortDateString(), frm.Lab_date.Text)
            Assert.Equal("https://www.contoso.example", frm.LinkLabel1.Text)
            Assert.Equal("Purchase Products", frm.LinkLabel2.Text)
        Finally
            ' Closing in Finally stops a failed assertion from leaving the form open for the next
            ' test.
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Proceed_StepsTheBarToSevenAndClosesTheForm()
        Dim frm = frmsplash.DefInstance
        frm.Show()
        frm.Button1.PerformClick()
        Assert.Equal(7, frm.ProgressBar1.Value)
        Assert.True(frm.IsDisposed)
        ' After the form closes, DefInstance returns a fresh instance, not the disposed one.
        Assert.NotSame(frm, frmsplash.DefInstance)
    End Sub

    <Theory>
    <InlineData("LinkLabel1", "https://www.contoso.example/ ")>
    <InlineData("LinkLabel2", "https://www.contoso.example/purpage.aspx ")>
    Public Sub Link_WithoutABrowserShowsTheAddress(ByVal link As String, ByVal address As String)
        Dim frm = frmsplash.DefInstance
        frm.Show()
        Dim shown As String = Nothing
        ' The click below blocks while the message box is up. This timer is started before the
        ' click and checks every 200 ms for any other open form, takes its text and closes it.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                ' OpenForms is copied to a list first, because closing a form changes the live
                ' collection being looped over.
                For Each box As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                    If box IsNot frm Then
                        shown = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        closer.Stop()
                        box.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Dim label = CType(frm.Controls(link), LinkLabel)
        ' Calling the protected OnLinkClicked with the label's first link raises LinkClicked as a
        ' real click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
        frm.Close()
        Assert.Equal("Couldn't open default web browser, directly open your web browser and visit " & address, shown)
    End Sub

    <Theory>
    <InlineData("space")>
    <InlineData("Tab space")>
    Public Sub ProceedOrCancel_EndsTheProgramWithExitCodeZero(ByVal keys As String)
        Dim exe = New Uri(GetType(frmsplash).Assembly.CodeBase).LocalPath
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' The search waits for a visible window titled Unregistered version, pauses a second,
            ' then sends the keys.
            Using find = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ""Unregistered version"" sleep 1 key --window %1 " & keys) With {.UseShellExecute = False})
                Assert.True(find.WaitForExit(60000))
            End Using
            Assert.True(program.WaitForExit(60000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_LoadDefaultsAndReadBackASavedValue()
        Dim settings = Global.WindowsApplication4.My.MySettings.Default
        Assert.Equal(Color.White, settings.TabControl1)
        Assert.Equal(7.8F, settings.fontprosim.Size)
        Assert.Equal("c:\prosim.dat", settings.prosimdatfilename)
        Assert.True(settings.userselectable)
        settings.prosimdatfilename = "saved.dat"
        settings.Save()
        ' Reload drops this unsaved change, so the saved value comes back.
        settings.prosimdatfilename = "unsaved.dat"
        settings.Reload()
        Try
            Assert.Equal("saved.dat", settings.prosimdatfilename)
        Finally
            ' Reset restores the defaults checked above, so the next run starts from them.
            settings.Reset()
        End Try
    End Sub
End Class
