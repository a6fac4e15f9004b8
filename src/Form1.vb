''' <summary>
''' Lets the user swap the jar in the bin folder under the roaming application data folder for one
''' of several jars kept beside the executable. It can also remove two files from that bin folder,
''' or exit. The swap handler picks the source file from whichever radio button is checked. It keeps
''' a backup of the current jar while copying, and its Finally block either restores that backup or
''' deletes it. No fields are shared; the handlers work only through fixed file paths. The swap,
''' delete and exit handlers each end by closing the form.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Steps run in order: back up, copy, then tidy up the backup. If no radio button is checked,
    ''' no branch copies anything, so Finally finds no target and moves the backup back, leaving the
    ''' folder unchanged. If CopyFile throws, for example because the source jar is not beside the
    ''' executable, Finally still restores the backup before the exception leaves this handler.
    ''' </summary>
    Private Sub Bchange_Click(sender As Object, e As EventArgs) Handles Bchange.Click
        ' The old file is moved aside first so the copy below never hits an existing target. If the
        ' copy then fails or is cancelled, it is moved back below.
        If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar") Then
            ' Overwrite is True, so a backup left behind by an earlier run is replaced rather than
            ' causing an error. If the bin folder or the jar does not exist, nothing is moved and
            ' Finally has no backup to act on.
            My.Computer.FileSystem.MoveFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar.old", True)
        End If
        Try
            ' The buttons are tested top to bottom, and only the first checked one in this chain
            ' is used. Each branch differs only in the source file name, copied to the same target
            ' path. For example, with RB1_3 checked, mc1.3.jar from the executable's folder
            ' becomes the target jar.
            If RB1_1_02.Checked = True Then
                ' The source is read from the folder holding the executable, whatever the working
                ' directory. AllDialogs shows the shell's progress and error dialogs. With
                ' UICancelOption.DoNothing, a cancel by the user returns without an exception.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.1_02.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_2_02.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.2_02.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_3.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.3.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_3_01.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.3_01.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_4.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.4.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_4_01.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.4_01.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_5.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.5.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_5_01.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.5_01.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_6_2.Checked = True Then
                ' Control names do not map mechanically to file names. RB1_6_2 reads mc1.6.2.jar,
                ' but RB1_1_02 reads mc1.1_02.jar. A new button therefore needs its file name
                ' written out exactly as the file is stored.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.6.2.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_6_4.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.6.4.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_6_5.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.6.5.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_6_6.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.6.6.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_7_01.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.7_01.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_7_2.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.7.2.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_7_3.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.7.3.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_8.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.8.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_8_1.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.8.1.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_0_0_F.Checked = True Then
                ' Buttons ending in _F read files with ".f" before the extension. For example,
                ' RB1_0_0_F copies mc1.0.0.f.jar and RB1_2_3_F copies mc1.2.3.f.jar.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.0.0.f.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_1_F.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.1.f.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_2_3_F.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.2.3.f.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_2_4_F.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.2.4.f.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_2_5_F.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.2.5.f.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ElseIf RB1_3_1_F.Checked = True Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\mc1.3.1.f.jar", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            End If
        Finally
            ' Without a new client file the old one is moved back, else it is no longer needed.
            If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar.old") Then
                ' The target exists again only if a copy completed. A cancel with
                ' UICancelOption.DoNothing, a thrown copy, or no checked button all leave it
                ' absent. That absence sends control to the restore branch.
                If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar") Then
                    ' The copy succeeded, so the moved-aside jar is discarded and only the new jar
                    ' remains.
                    My.Computer.FileSystem.DeleteFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar.old")
                Else
                    ' This call has no overwrite flag. That is fine here because the enclosing
                    ' check has just confirmed the target path is empty.
                    My.Computer.FileSystem.MoveFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar.old", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\minecraft.jar")
                End If
            End If
        End Try
        ' Closing happens only when no exception escapes the Try. After a failed copy, the form
        ' stays open with the original jar restored.
        Me.Close()
    End Sub

    Private Sub Bupdate_Click(sender As Object, e As EventArgs) Handles Bupdate.Click
        ' The two files are checked and deleted independently, so either one may be missing
        ' without raising an error. No jar is touched by this handler.
        If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\version") Then
            My.Computer.FileSystem.DeleteFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\version")
        End If
        ' Same existence check as above. Deleting only after confirming the file is present avoids
        ' an exception for a file that was never there.
        If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\md5s") Then
            My.Computer.FileSystem.DeleteFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\.minecraft\bin\md5s")
        End If
        ' The form closes right after the deletions. There is no confirmation, and no report of
        ' which files were actually removed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exits without touching any file. Any jar swap done earlier in this session is already
    ''' complete, so there is nothing to undo.
    ''' </summary>
    Private Sub Babort_Click(sender As Object, e As EventArgs) Handles Babort.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The address is passed straight to Process.Start, which hands it to the system shell to
        ' open. There is no error handling here, so a failure to launch raises out of this
        ' handler.
        System.Diagnostics.Process.Start("http://mcswap.example")
    End Sub

    ''' <summary>
    ''' Nothing is prepared on load. The click handlers rely only on the controls' state at the
    ''' moment they run.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
