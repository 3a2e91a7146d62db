' Runs the licence acceptance window. Ticking the accept box locks itself and unlocks the Run
' button and the shortcut option. Run saves firstRun as False and hides the form, while Quit saves
' it as True and closes the form. Closing the form by any route ends the whole application through
' the FormClosed handler, which is why Run and btnClose hide the form instead of closing it. The
' shortcut option builds a desktop .lnk for the running executable through the Windows Script Host
' COM object and records success in the shortcutCreated setting.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class EULA
    Public desktopIcon As Boolean

    ''' <summary>
    ''' Forces the box to stay checked and disabled, so acceptance cannot be withdrawn, and hides
    ''' Quit at the same time.
    ''' </summary>
    Private Sub CheckBoxAcceptEULA_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxAcceptEULA.CheckedChanged
        CheckBoxAcceptEULA.Checked = True
        CheckBoxAcceptEULA.Enabled = False
        btnQuit.Visible = False
        btnRunProgram.Enabled = True
        CheckBoxDesktopShortcut.Enabled = True
    End Sub

    Private Sub btnQuit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuit.Click
        My.Settings.firstRun = True
        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub btnRunProgram_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRunProgram.Click
        My.Settings.firstRun = False
        My.Settings.Save()

        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole process, so any path that closes this form, including Quit, shuts the
    ''' program down.
    ''' </summary>
    Private Sub EULA_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        End

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Hide()

    End Sub

    Private Sub CheckBoxDesktopShortcut_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxDesktopShortcut.CheckedChanged
        CreateShortCut(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "Soundboard.lnk"), "RentaVan Soundboard")

        CheckBoxDesktopShortcut.Checked = True
        CheckBoxDesktopShortcut.Enabled = False

    End Sub
    ''' <summary>
    ''' If Soundboard.lnk already exists on the desktop, this only shows a warning. A failed COM
    ''' call or save is caught and reported, and shortcutCreated stays unchanged.
    ''' </summary>
    Sub CreateShortCut(ByVal FileName As String, ByVal Title As String)
        If Not System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\Soundboard.lnk") Then


            Try
                'append this library first
                'CREATE SHORTCUT
                Dim Shortobj As IWshRuntimeLibrary.IWshShortcut
                Dim MyShell As IWshRuntimeLibrary.WshShell

                'FIX FOR GETTING THE TYPE OF WshShellClass: Note - Also need to add COM Reference - 'Windows Script Host Object Model'
                '---------------------------------------------------------------------------------------------------------------------
                Dim WshShellID = New Guid("72C24DD5-D70A-438B-8A42-98424B88AFB8")
                ' WshShell is created from its class ID through COM instead of with New.
                MyShell = CType(Activator.CreateInstance(Marshal.GetTypeFromCLSID(WshShellID)), IWshRuntimeLibrary.WshShell)
                '---------------------------------------------------------------------------------------------------------------------

                Shortobj = CType(MyShell.CreateShortcut(FileName), IWshRuntimeLibrary.IWshShortcut)
                With Shortobj
                    .TargetPath = Application.ExecutablePath
                    .WindowStyle = 1
                    .Description = Title
                    .WorkingDirectory = Application.StartupPath
                    ' The ", 0" suffix selects the first icon inside the executable.
                    .IconLocation = Application.ExecutablePath & ", 0"
                    .Arguments = String.Empty
                    .Save()
                End With
                My.Settings.shortcutCreated = True
                My.Settings.Save()

                MsgBox("Soundboard Desktop Shortcut has been created.")
            Catch ex As Exception
                MsgBox("Could not create the shortcut.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("Shortcut already exists!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End If
    End Sub

End Class
