''' <summary>
''' Switches the game between two patch sets by copying four files from a per-version folder under
''' patchswitcher into the game folder and Mods\bf1942, then shows a completion form. Each version
''' button checks its sources before copying. All paths are relative, so they resolve against the
''' current working directory. A third button ends the program, and a link opens a web page.
''' </summary>
Public Class Intro

    ''' <summary>
    ''' These names drive only the existence checks; the copy paths below are written out
    ''' separately, so any change here must be matched there.
    ''' </summary>
    Private ReadOnly PatchFiles As String() = {"BF1942.exe", "BF1942_w32ded.exe", "contentCrc32.con", "init.con"}

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every patch file is opened before any game file is replaced; a failure is shown and ends the switch there.
        Try
            For Each patchFile In PatchFiles
                System.IO.File.OpenRead("patchswitcher\1.61\" & patchFile).Close()
            Next
            FileCopy("patchswitcher\1.61\BF1942.exe", "BF1942.exe")
            FileCopy("patchswitcher\1.61\BF1942_w32ded.exe", "BF1942_w32ded.exe")
            FileCopy("patchswitcher\1.61\contentCrc32.con", "Mods\bf1942\contentCrc32.con")
            FileCopy("patchswitcher\1.61\init.con", "Mods\bf1942\init.con")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Returning here skips the completion form.
            Exit Sub
        End Try
        Me.Activate()
        CompletionForm.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same check-then-copy sequence as the other version button, reading from the 1.6 folder
        ' instead.
        Try
            For Each patchFile In PatchFiles
                System.IO.File.OpenRead("patchswitcher\1.6\" & patchFile).Close()
            Next
            FileCopy("patchswitcher\1.6\BF1942.exe", "BF1942.exe")
            FileCopy("patchswitcher\1.6\BF1942_w32ded.exe", "BF1942_w32ded.exe")
            FileCopy("patchswitcher\1.6\contentCrc32.con", "Mods\bf1942\contentCrc32.con")
            FileCopy("patchswitcher\1.6\init.con", "Mods\bf1942\init.con")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Me.Activate()
        CompletionForm.Show()
    End Sub

    ''' <summary>
    ''' End stops the process at once, without the normal form closing sequence.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://welvadex.example")
    End Sub
End Class
