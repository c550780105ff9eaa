''' <summary>
''' Runs the main window against real files and the registry. Each test gets its own temporary
''' folder with a start subfolder and points the program's stored root path at it; Dispose removes
''' both again. Load writes admin files there and opens them through the file dialog. The tests then
''' check the list view, the rights boxes, saving, removing and the save prompt on close.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets a fresh random folder.
    ''' </summary>
    Private ReadOnly dir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    Private ReadOnly start As String = IO.Directory.CreateDirectory(IO.Path.Combine(dir, "start")).FullName
    Private ReadOnly main As New Form_main

    Private Const RegKey As String = "Software\cyveRex\admininifilegenerator"

    ' The file dialogs start in the folder stored in the registry, which must exist.
    Public Sub New()
        ' CreateSubKey also opens an existing key, so this works on the first and on later runs.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegKey).SetValue("rootpath", start)
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegKey).DeleteValue("rootpath")
        IO.Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub Start_OpensWithColumnsAndResources()
        Assert.Equal({"Admin / Trustee", "Password", "id"}, main.ListView2.Columns.Cast(Of ColumnHeader).Select(Function(c) c.Text))
        Assert.NotNull(main.PictureBox1.Image)
        Assert.NotNull(main.Icon)
        Assert.NotNull(main.Label22.Image)
        Assert.Equal(3, main.Label7.Text.Split(vbLf).Length)
        Using answers As New Dialogs(Dialogs.Press("Cancel"))
            main.Button1.PerformClick()
        End Using
        ' Opening the file dialog applies the stored folder as its start folder.
        Assert.Equal(start, main.OpenFileDialog1.InitialDirectory)
    End Sub

    ''' <summary>
    ''' Writes the lines as admins.ini, picks that file in the open dialog and confirms the count
    ''' message.
    ''' </summary>
    Private Function Load(ByVal ParamArray lines() As String) As Dialogs
        Dim file As String = IO.Path.Combine(dir, "admins.ini")
        IO.File.WriteAllLines(file, lines)
        Using answers As New Dialogs(Dialogs.Choose(file), Dialogs.Press("OK"))
            main.Button1.PerformClick()
            ' Returning inside Using disposes the Dialogs first, so its checks run here and the
            ' caller only reads Messages.
            Return answers
        End Using
    End Function

    <Fact>
    Public Sub Load_KeepsTheLinesThatAddLineAccepts()
        ' Only the zed line and the single-spaced amy line are expected to load. The comment,
        ' blank, empty-login, empty-password, non-numeric, too large and widely spaced lines are
        ' dropped, and the list view shows amy before zed.
        Dim answers = Load("// comment", "", "login=zed  password=z1  rights=2049", "login=  password=x  rights=1",
                           "login=bob  password=  rights=1", "login=carl  password=c  rights=12a", "login=dan  password=d  rights=123456",
                           "login=eve  password=e" & New String(" "c, 130) & "rights=5", "login=amy password=a1 rights=5")
        Assert.Equal({"2 admins have been loaded."}, answers.Messages)
        Assert.Equal({"amy a1", "zed z1"}, Names(main))
    End Sub

    ' The listed admins, name and password.
    Friend Shared Function Names(ByVal main As Form_main) As String()
        Return main.ListView2.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToArray()
    End Function

    <Fact>
    Public Sub Select_ShowsTheBitsAndTheBoxesWriteThem()
        ' 21 is 1+4+16, shown as protected, restart and fraglimit; 16383 sets all fourteen low
        ' bits.
        Load("login=amy  password=a1  rights=21", "login=max  password=m1  rights=16383")
        main.ListView2.Items(0).Selected = True
        Dim id As Integer = adminlist.id(0)
        Assert.Equal("amy", main.Label_adminname.Text)
        Assert.True(main.CheckBox_proctected.Checked And main.CheckBox_restart.Checked And Not main.CheckBox_maps.Checked)
        Assert.True(main.CheckBox_fraglimit.Checked And Not main.CheckBox_timelimit.Checked)

        main.CheckBox_kick.Checked = True
        main.CheckBox_proctected.Checked = False
        main.CheckBox_timelimit.Checked = True
        main.CheckBox_fraglimit.Checked = False
        ' Each box writes its bit at once. 21 loses 1 and 16 from protected and fraglimit, keeps
        ' restart's 4, and gains kick and timelimit, giving 8228.
        Assert.Equal(4 Or 32 Or 8192, adminlist.getRightsByID(id))
        ' Max sets all of 16383 and disables the single boxes; clearing it sets 0 and enables them
        ' unchecked.
        main.CheckBox_max.Checked = True
        Assert.Equal(16383, adminlist.getRightsByID(id))
        Assert.False(main.CheckBox_kick.Enabled)
        main.CheckBox_max.Checked = False
        Assert.Equal(0, adminlist.getRightsByID(id))
        Assert.False(main.CheckBox_kick.Checked Or Not main.CheckBox_kick.Enabled)
        main.CheckBox_max.Checked = True
        ' With max checked, Button4 still resets the rights to 0 and enables the boxes; Button3
        ' then sets every bit but 1024.
        main.Button4.PerformClick()
        Assert.Equal(0, adminlist.getRightsByID(id))
        Assert.True(main.CheckBox_kick.Enabled)
        main.Button3.PerformClick()
        Assert.Equal(16383 - 1024, adminlist.getRightsByID(id))

        ' Selecting another admin reloads max and the enabled state from that admin's rights.
        main.ListView2.Items(1).Selected = True
        Assert.True(main.CheckBox_max.Checked And Not main.CheckBox_kick.Enabled)
        main.ListView2.Items(0).Selected = True
        Assert.False(main.CheckBox_max.Checked Or Not main.CheckBox_kick.Enabled)
    End Sub

    <Fact>
    Public Sub Remove_AsksAndOnlyYesRemoves()
        Load("login=amy  password=a1  rights=5", "login=zed  password=z1  rights=1")
        main.ListView2.Items(0).Selected = True
        ' No leaves the list as it is; Yes removes the selected amy.
        Using answers As New Dialogs(Dialogs.Press("No"), Dialogs.Press("Yes"))
            main.Button7.PerformClick()
            Assert.Equal({"amy a1", "zed z1"}, Names(main))
            main.Button7.PerformClick()
        End Using
        Assert.Equal({"zed z1"}, Names(main))
        ' A new admin goes first in adminlist and gets an id that differs from the remaining one.
        Assert.True(adminlist.add_Admin("bob", "b1"))
        Assert.Equal({"bob", "zed"}, adminlist.name.Take(2))
        Assert.NotEqual(adminlist.id(0), adminlist.id(1))
    End Sub

    <Fact>
    Public Sub Save_WritesOneLineAnAdminThatLoadsAgain()
        ' With an empty list, saving only shows a message and opens no file dialog.
        Using answers As New Dialogs(Dialogs.Press("OK"))
            main.Button2.PerformClick()
            Assert.Equal({"No items for saving."}, answers.Messages)
        End Using
        Load("login=zed  password=z1  rights=2049", "login=amy password=a1 rights=5")
        Dim file As String = IO.Path.Combine(dir, "saved.ini")
        Using answers As New Dialogs(Dialogs.Choose(file), Dialogs.Press("OK"))
            main.Button2.PerformClick()
            Assert.Equal({"Admins.ini file has been created."}, answers.Messages)
        End Using
        ' Lines keep adminlist's order, zed before amy, and are rewritten with two spaces whatever
        ' the input spacing was.
        Assert.Equal({"login=zed  password=z1  rights=2049", "login=amy  password=a1  rights=5"}, IO.File.ReadAllLines(file))

        Load(IO.File.ReadAllLines(file))
        Assert.Equal({"amy a1", "zed z1"}, Names(main))
        ' The rights survive the round trip in the same order.
        Assert.Equal({2049, 5}, adminlist.rights.Take(2))
    End Sub

    <Fact>
    Public Sub Close_AsksToSaveChangesAndStoresTheFolder()
        Load("login=amy  password=a1  rights=5")
        main.ListView2.Items(0).Selected = True
        main.CheckBox_kick.Checked = True
        ' Yes with the save dialog cancelled keeps the window and stops a load.
        Using answers As New Dialogs(Dialogs.Press("Cancel"), Dialogs.Press("Yes"), Dialogs.Press("Cancel"),
                                     Dialogs.Press("Yes"), Dialogs.Press("Cancel"), Dialogs.Press("No"))
            ' The answers go in this order: Cancel to the prompt, Yes then Cancel to the save
            ' dialog, Yes then Cancel for the load, and No to the last close. Messages counts each
            ' of the four prompts.
            main.Close()
            Assert.True(main.Visible)
            main.Close()
            Assert.True(main.Visible)
            main.Button1.PerformClick()
            Assert.Equal({"amy a1"}, Names(main))
            main.Close()
            Assert.Equal(Enumerable.Repeat("Changes were made, save before closing ?", 4), answers.Messages)
        End Using
        ' No lets the form close, and closing disposes a form that was shown with Show.
        Assert.True(main.IsDisposed)

        Using nextStart As New Form_main, answers As New Dialogs(Dialogs.Press("Cancel"))
            nextStart.Show()
            nextStart.Button1.PerformClick()
            ' The folder of the last loaded file was stored, so a new window's dialog opens there
            ' instead of the start folder.
            Assert.Equal(dir, nextStart.OpenFileDialog1.InitialDirectory)
        End Using
    End Sub
End Class
