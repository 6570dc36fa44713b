Imports System.IO

''' <summary>
''' Checks the main window: its title and About text while the licence check refuses, the Windows
''' menu arrangements, and the backup command.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub Start_OpensMdiWindowWithUnlicensedTitle()
        Db.Fresh()
        Dim main As frmMain = Ui.OpenMain()

        Assert.True(main.IsMdiContainer)
        Assert.Equal("VAT Assignment Program", main.Text)
        main.Hide()
    End Sub

    <Fact>
    Public Sub WindowsMenu_ArrangesAndClosesChildWindows()
        Db.Fresh()
        Dim main As frmMain = Ui.OpenMain()
        main.Staffs.PerformClick()
        ' Two clicks must yield two child windows, so each click of the menu item opens a new
        ' staff window.
        main.Staffs.PerformClick()
        Dim first As Form = main.MdiChildren(0)
        Dim second As Form = main.MdiChildren(1)

        main.TileVerticalToolStripMenuItem.PerformClick()
        ' Tile vertical places the windows side by side: same top, different left.
        Assert.Equal(first.Top, second.Top)
        Assert.NotEqual(first.Left, second.Left)

        main.TileHorizontalToolStripMenuItem.PerformClick()
        Assert.Equal(first.Left, second.Left)
        Assert.NotEqual(first.Top, second.Top)

        main.CascadeToolStripMenuItem.PerformClick()
        ' Cascade offsets the windows in both directions.
        Assert.NotEqual(first.Left, second.Left)
        Assert.NotEqual(first.Top, second.Top)

        main.ArrangeIconsToolStripMenuItem.PerformClick()
        main.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(main.MdiChildren)
        main.Hide()
    End Sub

    <Fact>
    Public Sub About_ShowsUnlicensedAndKeepsTitle()
        Db.Fresh()
        Dim main As frmMain = Ui.OpenMain()

        Dim texts As List(Of String) = Ui.Answer(AddressOf main.AboutToolStripMenuItem.PerformClick, DialogResult.OK)

        ' Exactly one message text is expected, and it must say the copy is not licensed.
        Assert.Contains("not licensed", Assert.Single(texts))
        Assert.Equal("VAT Assignment Program", main.Text)
        main.Hide()
    End Sub

    ''' <summary>
    ''' The backup copies the file beside the program, which in a test run is the test host's folder,
    ''' so the test puts the database there for the time of the test.
    ''' </summary>
    <Fact>
    Public Sub Backup_CopiesDatabaseBesideProgramAndSaysWhere()
        Db.Fresh()
        Dim besideProgram As String = Application.StartupPath & "\ZalrirelEC.accdb"
        ' With DataDirectory set to the program folder, a connection string that uses
        ' |DataDirectory| resolves to the file beside the program, which is the file the backup
        ' copies.
        AppDomain.CurrentDomain.SetData("DataDirectory", Application.StartupPath)
        Try
            Dim main As frmMain = Ui.OpenMain()
            main.Staffs.PerformClick()
            Dim staff As frmStaff = CType(main.ActiveMdiChild, frmStaff)
            ' The add writes a staff row through the form, so the copied file holds data written
            ' by the program.
            staff.AddButton.PerformClick()
            staff.NameBox.Text = "Ann"
            staff.SaveButton.PerformClick()

            Dim texts As List(Of String) = Ui.Answer(AddressOf main.BackupToolStripMenuItem.PerformClick, DialogResult.OK)

            Assert.Equal(2, texts.Count)
            Assert.StartsWith("Backup created at C:\Backup\ZalrirelDB_", texts(0))
            ' The backup path is the rest of the first message after its fixed prefix.
            Dim backup As String = texts(0).Substring("Backup created at ".Length)
            Assert.Equal(File.ReadAllBytes(besideProgram), File.ReadAllBytes(backup))
            ' MS Access is not on this machine, so starting it ends in the error message.
            Assert.StartsWith("Error :", texts(1))
            File.Delete(backup)
            main.Hide()
        Finally
            File.Delete(besideProgram)
            ' The finally block runs even when an assertion fails, so the file is deleted and
            ' DataDirectory is reset to Db.Folder before later tests.
            AppDomain.CurrentDomain.SetData("DataDirectory", Db.Folder)
        End Try
    End Sub
End Class
