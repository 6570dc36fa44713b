' Main MDI window of the program: its menu handlers arrange or close the child windows, open a new
' child screen for each data or report item, copy the database file into a backup folder and end
' the process on exit. At load, and again after the About box, the license check decides which
' window title is shown.
Option Explicit On
Imports System.IO

Public Class frmMain
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' End stops the whole process as soon as the main window is disposed, so any other open
    ''' windows go away with it.
    ''' </summary>
    Private Sub frmMain_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        End
    End Sub

    ''' <summary>
    ''' Exit ends the process directly with End rather than closing the main window first.
    ''' </summary>
    Private Sub FileExitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExitMenuItem.Click
        End
    End Sub


    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        Try
            If Not Directory.Exists("C:\Backup") Then
                Directory.CreateDirectory("C:\Backup")
            End If
            ' The current time text has colons, slashes and spaces turned into underscores so that
            ' it can sit in a file name; for example, 10:15:30 becomes 10_15_30.
            Dim strFile As String = "C:\Backup\ZalrirelDB_" & Now.ToString.Replace(":", "_").Replace("/", "_").Replace(" ", "_") & ".bak"

            ' File.Copy is called without overwrite, so a second backup that gets the same name
            ' within one second throws, and the Catch block reports it.
            File.Copy(Application.StartupPath & "\ZalrirelEC.accdb", strFile)
            MsgBox("Backup created at " & strFile)

            ' Access is launched only after the copy and its message succeed; a failure at any
            ' earlier step skips the launch.
            Shell("C:\Program Files\Microsoft Office\Office12\MSACCESS.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' Errors from any step are only shown to the user and are not rethrown, so the menu
            ' stays usable.
            MsgBox("Error :" & ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub Client_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Client.Click
        ' Every click creates a new instance, so repeated clicks open several copies of the same
        ' screen side by side. The other screen items below work the same way.
        Dim tNewMDIChild As New frmParty()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub Tasks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TasksMenuItem.Click
        Dim tNewMDIChild As New frmTasks()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub Staffs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Staffs.Click
        Dim tNewMDIChild As New frmStaff()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()

    End Sub

    Private Sub TaskAssignment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskAssignmentMenuItem.Click
        Dim tNewMDIChild As New frmTaskAssign()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub TaskCompletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskCompletionMenuItem.Click
        Dim tNewMDIChild As New frmTaskCompletion()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub TaskGeneration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskGenerationMenuItem.Click
        Dim tNewMDIChild As New frmGenerateTasks()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub TasksDueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TasksDueToolStripMenuItem.Click
        Dim tNewMDIChild As New rptTaskDue()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub TaskCompletedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskCompletedToolStripMenuItem.Click
        Dim tNewMDIChild As New rptTaskCompleted()
        tNewMDIChild.MdiParent = Me
        tNewMDIChild.Show()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        LicenseChecker.SetInstallKey("YOUR_INSTALL_KEY")
        ' The title below depends on the state left by this validation, which runs before the
        ' window is first shown.
        LicenseChecker.Validate(True)
        If LicenseChecker.IsInvalid() Then
            Me.Text = "VAT Assignment Program"
        Else
            Me.Text = "Pointing System"
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        LicenseChecker.ShowAbout()
        ' The license state is read again after the About box, and the title follows the same rule
        ' as at load.
        If LicenseChecker.IsInvalid() Then
            Me.Text = "VAT Assignment Program"
        Else
            Me.Text = "Pointing System"
        End If
    End Sub
End Class
