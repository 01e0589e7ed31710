''' <summary>
''' Each test runs in a new game folder, current as the program needs, holding both patch sets with distinct contents.
''' </summary>
Public Class IntroTests
    Implements IDisposable

    ''' <summary>
    ''' The last two lie under Mods\bf1942, while their patch copies sit flat in each patch folder.
    ''' </summary>
    Private Shared ReadOnly Targets As String() = {"BF1942.exe", "BF1942_w32ded.exe", Path.Combine("Mods", "bf1942", "contentCrc32.con"), Path.Combine("Mods", "bf1942", "init.con")}
    ''' <summary>
    ''' Captured before the constructor changes it, so Dispose can restore it.
    ''' </summary>
    Private ReadOnly home As String = Environment.CurrentDirectory
    Private ReadOnly game As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly intro As New Intro()

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(game, "Mods", "bf1942"))
        For Each target In Targets
            ' The text "old" marks a file the switch has not replaced.
            File.WriteAllText(Path.Combine(game, target), "old")
            For Each patch In {"1.6", "1.61"}
                Directory.CreateDirectory(Path.Combine(game, "patchswitcher", patch))
                ' Content like "1.6 init.con" tells the two sets apart.
                File.WriteAllText(Path.Combine(game, "patchswitcher", patch, Path.GetFileName(target)), patch & " " & Path.GetFileName(target))
            Next
        Next
        Environment.CurrentDirectory = game
        intro.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied first, since closing a form removes it from OpenForms.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        ' Restored before deleting, as the game folder is still current until then.
        Environment.CurrentDirectory = home
        Directory.Delete(game, True)
    End Sub

    ''' <summary>
    ''' Subclass exposing the protected main form creation of the application class.
    ''' </summary>
    Private Class StartedApplication
        Inherits Global.JallaLin.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub ProgramOpensIntroWithItsIcon()
        Dim main = New StartedApplication().CreateMainForm()
        main.Show()
        Assert.IsType(Of Intro)(main)
        ' Reference comparison against a fresh Form's icon, checking the default icon was
        ' replaced.
        Assert.NotSame(New Form().Icon, main.Icon)
    End Sub

    <Theory>
    <InlineData("Button1", "1.61")>
    <InlineData("Button2", "1.6")>
    Public Sub SwitchPutsThePatchSetInPlaceAndShowsCompletion(button As String, patch As String)
        CType(intro.Controls(button), Button).PerformClick()
        ' For patch "1.61", each target must read "1.61 " plus its file name.
        Assert.Equal(Targets.Select(Function(target) patch & " " & Path.GetFileName(target)), Targets.Select(AddressOf File.ReadAllText))
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(form) TypeOf form Is CompletionForm)
    End Sub

    <Theory>
    <InlineData("Button1", "1.61")>
    <InlineData("Button2", "1.6")>
    Public Sub MissingPatchFileStopsTheSwitchBeforeAnyFileIsReplaced(button As String, patch As String)
        ' One absent file makes the OpenRead check throw before any copy.
        File.Delete(Path.Combine("patchswitcher", patch, "contentCrc32.con"))
        Dim shown As Form = Nothing
        ' MsgBox blocks PerformClick; ticks still run in the dialog's loop, so they can find and
        ' close it.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                    shown?.Close()
                                End Sub
        CType(intro.Controls(button), Button).PerformClick()
        closer.Dispose()
        Assert.NotNull(shown)
        Assert.Equal({"old", "old", "old", "old"}, Targets.Select(AddressOf File.ReadAllText))
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(form) TypeOf form Is CompletionForm)
    End Sub

    <Fact>
    Public Sub LinkOpensTheSite()
        Directory.CreateDirectory("http:")
        ' The link target, read as a relative path, resolves to this script, which creates
        ' "opened" when run.
        File.WriteAllText(Path.Combine("http:", "welvadex.example"), "#!/bin/sh" & vbLf & "touch opened" & vbLf)
        Process.Start("chmod", "+x http:/welvadex.example").WaitForExit()
        Dim link = CType(intro.Controls("LinkLabel1"), LinkLabel)
        ' Reflection calls the protected OnLinkClicked, which raises LinkClicked as a user click
        ' would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Assert.True(Threading.SpinWait.SpinUntil(Function() File.Exists("opened"), 10000))
    End Sub
End Class
