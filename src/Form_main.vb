' A form that edits a list of admin entries, each with a name, a password and a rights value.
' Entries are read from a file into the shared adminlist object and listed in ListView2, which
' keeps each entry's id in a hidden third column. They are changed through the add/edit dialog,
' the remove button and one checkbox per right, then written back to a file as one
' login/password/rights line per entry. Three pieces of state drive the form: selID ties the
' checkboxes to one entry, changesMade drives the save prompts before loading and closing, and
' checkboxLock keeps code-driven checkbox changes out of the list. The last used folder is read
' from a per-user registry key at startup and written back when the form closes.
Imports System.IO
Imports Microsoft.Win32
Public Class Form_main

    ''' <summary>
    ''' Start folder for both file dialogs and the folder part of the path doSave writes to. It is
    ''' set from the registry at startup and then replaced by the folder of each file loaded or
    ''' saved.
    ''' </summary>
    Private rootpath As String
    ''' <summary>
    ''' Id of the selected entry, taken from the hidden id column, or -1 after the list view is
    ''' rebuilt. The edit and remove handlers return at once when it is 0 or below.
    ''' </summary>
    Private selID As Integer = -1
    ''' <summary>
    ''' Set by add, edit, remove and by rights changes made while an entry is selected. Only a
    ''' finished load or a successful doSave clears it, so the Yes branches of both save prompts
    ''' test it to learn whether the save really happened.
    ''' </summary>
    Private changesMade As Boolean = False
    ''' <summary>
    ''' True while code sets checkboxes itself, so their CheckedChanged handlers neither call
    ''' setRight nor set changesMade.
    ''' </summary>
    Private checkboxLock As Boolean = False

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Yes opens the save dialog and stops the load if nothing was saved. No discards the
        ' changes. Cancel stops the load.
        If (Me.changesMade) Then
            ' MsgBox returns a MsgBoxResult, whose Yes and Cancel values have the same numbers as
            ' DialogResult's, so these comparisons work.
            Dim msgResult As DialogResult = MsgBox("Changes were made, save before closing ?", MsgBoxStyle.YesNoCancel, appText)
            If (msgResult = DialogResult.Yes) Then
                chooseSaveFile()
                ' chooseSaveFile leaves changesMade True when the list is empty, the dialog is
                ' cancelled or the write fails, and in each of those cases the load is abandoned.
                If Me.changesMade Then Exit Sub
            End If
            If (msgResult = DialogResult.Cancel) Then
                Exit Sub
            End If
        End If

        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.CheckFileExists = True
        ' Opens in the remembered folder and proposes the usual file name.
        OpenFileDialog1.InitialDirectory = rootpath
        OpenFileDialog1.Title = "mohaa patch 1.12 - load admins.ini file"
        OpenFileDialog1.FileName = "admins.ini"

        ' On OK the old list is replaced by a new, empty one before reading, so entries from an
        ' earlier file never mix with the new ones. If reading fails, the list stays empty.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' create a NEW admin list
            adminlist = New cl_List

            ' fill list with file data
            Dim fname As String = OpenFileDialog1.FileName
            ' The folder returned by extractPath becomes the start folder for later dialogs and
            ' the value saved to the registry.
            rootpath = extractPath(fname)
            fillListFromFile(fname)

            ' fill the listview with the list data
            fillListViewFromList()
            ' The view now matches the file, so the list counts as unchanged.
            changesMade = False
        End If

    End Sub

    ''' <summary>
    ''' Passes each non-empty line of at most 150 characters to adminlist.add_Line and counts the
    ''' lines it accepts. It returns with no message for an empty name or a missing file. Read
    ''' errors are swallowed, so the count covers only the lines handled before the failure.
    ''' </summary>
    Private Sub fillListFromFile(ByVal fname As String)

        If fname = "" Then Exit Sub
        If Not My.Computer.FileSystem.FileExists(fname) Then Exit Sub

        Dim adds As Integer = 0

        Dim objReader As StreamReader
        Try
            'Pass the file path and the file name to the StreamReader constructor
            objReader = New StreamReader(fname)
            Dim line As String
            ' ReadLine returns Nothing at the end of the file. In Visual Basic, Nothing compares
            ' equal to "", so that last value fails the check below and never reaches add_Line.
            Do
                ' read each line
                line = objReader.ReadLine()

                ' check line, longer than 150 ?
                If line <> "" AndAlso line.Length <= 150 Then

                    ' use the object list
                    If adminlist.add_Line(line) Then
                        ' For example, a five-line file with one blank line and one 200-character
                        ' line, where add_Line accepts the rest, reports "3 admins have been
                        ' loaded."
                        adds += 1
                    End If

                End If

            Loop Until line Is Nothing
        Catch exp As Exception
            ' nothing
        Finally
            ' objReader stays Nothing when the StreamReader constructor itself threw, for example
            ' because the file is locked.
            If Not objReader Is Nothing Then
                objReader.Close()
            End If
        End Try
        ' Shown even after an exception, with the number of lines added up to that point.
        MsgBox(adds.ToString & " admins have been loaded.", MsgBoxStyle.OkOnly, appText)

    End Sub

    ''' <summary>
    ''' Rebuilds the view from list slots 0 to arr_border - 1, skipping slots whose id is 0 or
    ''' below. The id goes into the third column so setID can find the entry behind a row whatever
    ''' the sort order. Any earlier selection is dropped.
    ''' </summary>
    Private Sub fillListViewFromList()

        ' fill the listview with the current list

        selID = -1
        ListView2.Items.Clear()

        Dim oLItem As ListViewItem
        For iLC As Integer = 0 To adminlist.arr_border - 1
            If adminlist.id(iLC) > 0 Then
                oLItem = ListView2.Items.Add(adminlist.name(iLC))
                oLItem.SubItems.Add(adminlist.password(iLC))
                oLItem.SubItems.Add(CStr(adminlist.id(iLC)))
            End If
        Next

        ' Sorting orders rows by their first column, the name. Because each row carries its own
        ' id, this never breaks the link from row to entry.
        ListView2.Sorting = SortOrder.Ascending

        ' Locked, so clearing the boxes does not write rights into the list or mark changes. The
        ' enable/disable part of the CheckBox_max handler still runs and re-enables the thirteen
        ' single boxes.
        checkboxLock = True
        deselectAll()
        checkboxLock = False

        Label_adminname.Text = ""


    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        chooseSaveFile()

    End Sub

    ''' <summary>
    ''' Refuses to save when the view has no rows. Otherwise it asks for a target and splits the
    ''' chosen path into rootpath and a bare file name, which doSave joins again with DPS. On
    ''' cancel, nothing changes and changesMade keeps its value.
    ''' </summary>
    Private Sub chooseSaveFile()
        If ListView2.Items.Count = 0 Then
            MsgBox("No items for saving.", MsgBoxStyle.OkOnly, appText)
            Exit Sub
        End If

        SaveFileDialog1.InitialDirectory = rootpath
        SaveFileDialog1.FileName = "admins.ini"
        SaveFileDialog1.Title = "mohaa patch 1.12 - Save admins.ini file"

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rootpath = extractPath(SaveFileDialog1.FileName)
            Dim fname As String = extractFilename(SaveFileDialog1.FileName)
            doSave(fname)
        End If

    End Sub

    ''' <summary>
    ''' Sets up the three columns; the id column is 0 pixels wide, so it is hidden but setID can
    ''' still read it.
    ''' </summary>
    Private Sub doIni()
        Call Me.load_registry()

        Me.ListView2.Clear()
        Me.ListView2.Columns.Add("Admin / Trustee", 150, HorizontalAlignment.Left)
        Me.ListView2.Columns.Add("Password", 110, HorizontalAlignment.Left)
        Me.ListView2.Columns.Add("id", 0, HorizontalAlignment.Left)
        ' end colums

        DPS = System.IO.Path.DirectorySeparatorChar
        ' DPS must be set here, before any save, because doSave builds its path with it. This
        ' rootpath value is replaced right away by the second load_registry call, which sets
        ' Program Files or the stored folder.
        rootpath = "C:" & DPS

        Call Me.load_registry()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        doIni()
    End Sub

    ''' <summary>
    ''' The folder is written to the registry before the prompt, so it is stored even if closing is
    ''' then cancelled. Choosing Cancel, or Yes followed by a save that did not happen, keeps the
    ''' form open.
    ''' </summary>
    Private Sub Form_main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call Me.save_registry()

        If (Me.changesMade) Then
            Dim msgResult As DialogResult = MsgBox("Changes were made, save before closing ?", MsgBoxStyle.YesNoCancel, appText)
            If (msgResult = DialogResult.Yes) Then
                chooseSaveFile()
                ' Keeps the window open when nothing was saved.
                If Me.changesMade Then e.Cancel = True
            End If
            If (msgResult = DialogResult.Cancel) Then
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The dialog reports through its return value whether the list changed. Only then is the view
    ''' rebuilt, which also clears the selection.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' ADD ADMIN
        If Form_ae_admin.Add Then
            fillListViewFromList()
            changesMade = True
        End If
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' EDIT ADMIN
        If selID <= 0 Then Exit Sub
        If Form_ae_admin.Edit(selID) Then
            fillListViewFromList()
            changesMade = True
        End If
    End Sub


    ''' <summary>
    ''' Only Yes removes the entry; No and Cancel both leave it. The view is rebuilt only when
    ''' remove reports success.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' REMOVE ADMIN
        If selID <= 0 Then Exit Sub
        Dim msgResult As DialogResult = MsgBox("Remove the selected admin from the list ? ", MsgBoxStyle.YesNoCancel, appText)
        If (msgResult = DialogResult.Yes) Then
            If adminlist.remove(selID) Then
                fillListViewFromList()
                changesMade = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ticks the thirteen single-right boxes but not CheckBox_max. Each box that actually changes
    ''' fires its handler, which writes that right to the selected entry.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' select all
        CheckBox_adminlist.Checked = True
        CheckBox_badcmd.Checked = True
        CheckBox_ban.Checked = True
        CheckBox_chat.Checked = True
        CheckBox_fraglimit.Checked = True
        CheckBox_gametype.Checked = True
        CheckBox_kick.Checked = True
        CheckBox_maps.Checked = True
        CheckBox_proctected.Checked = True
        CheckBox_rcon.Checked = True
        CheckBox_restart.Checked = True
        CheckBox_timelimit.Checked = True
        CheckBox_unbanip.Checked = True

        ' Marks the list changed even when every box was already ticked and no handler fired.
        If selID > 0 Then changesMade = True


    End Sub

    ''' <summary>
    ''' Unlike select all, this also clears CheckBox_max. Its handler then clears every right of the
    ''' selected entry, reloads the boxes and re-enables them.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' deselect all
        deselectAll()

        If selID > 0 Then changesMade = True

    End Sub

    ''' <summary>
    ''' Clears all fourteen boxes, CheckBox_max included. The caller decides whether checkboxLock is
    ''' set.
    ''' </summary>
    Private Sub deselectAll()
        ' deselect all
        CheckBox_adminlist.Checked = False
        CheckBox_badcmd.Checked = False
        CheckBox_ban.Checked = False
        CheckBox_chat.Checked = False
        CheckBox_fraglimit.Checked = False
        CheckBox_gametype.Checked = False
        CheckBox_kick.Checked = False
        CheckBox_maps.Checked = False
        CheckBox_proctected.Checked = False
        CheckBox_rcon.Checked = False
        CheckBox_restart.Checked = False
        CheckBox_timelimit.Checked = False
        CheckBox_unbanip.Checked = False
        CheckBox_max.Checked = False
    End Sub

    ''' <summary>
    ''' Click and SelectedIndexChanged both call setID. When the selection is emptied, setID does
    ''' nothing, so selID and the boxes keep showing the last entry.
    ''' </summary>
    Private Sub ListView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.Click
        setID()
    End Sub


    Private Sub ListView2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        setID()
    End Sub

    ''' <summary>
    ''' Reads the id from the hidden column; fillListViewFromList filled it with CStr, so CInt gets
    ''' a number. The name label and the boxes are then loaded under the lock, so loading them does
    ''' not count as an edit.
    ''' </summary>
    Private Sub setID()
        If ListView2.Items.Count > 0 And ListView2.SelectedItems.Count > 0 Then
            selID = CInt(ListView2.SelectedItems.Item(0).SubItems(2).Text)
            Label_adminname.Text = adminlist.getAdminByID(selID)
            checkboxLock = True
            fillRightsField()
            checkboxLock = False
        End If
    End Sub
    ''' <summary>
    ''' Each single box shows getRight for the selected entry. CheckBox_max is ticked only when
    ''' every bit of eRights.max is present in the rights value, not just some of them. Setting it
    ''' last also fires its handler, which enables or disables the other boxes even under the lock.
    ''' </summary>
    Private Sub fillRightsField()
        CheckBox_adminlist.Checked = adminlist.getRight(selID, eRights.listadmins)
        CheckBox_badcmd.Checked = adminlist.getRight(selID, eRights.badcmd)
        CheckBox_ban.Checked = adminlist.getRight(selID, eRights.ban)
        CheckBox_chat.Checked = adminlist.getRight(selID, eRights.chatfilter)
        CheckBox_fraglimit.Checked = adminlist.getRight(selID, eRights.fraglimit)
        CheckBox_gametype.Checked = adminlist.getRight(selID, eRights.gametype)
        CheckBox_kick.Checked = adminlist.getRight(selID, eRights.kick)
        CheckBox_maps.Checked = adminlist.getRight(selID, eRights.mapchange)
        CheckBox_proctected.Checked = adminlist.getRight(selID, eRights.protectname)
        CheckBox_rcon.Checked = adminlist.getRight(selID, eRights.rcon)
        CheckBox_restart.Checked = adminlist.getRight(selID, eRights.restart)
        CheckBox_timelimit.Checked = adminlist.getRight(selID, eRights.timelimit)
        CheckBox_unbanip.Checked = adminlist.getRight(selID, eRights.removeban)
        CheckBox_max.Checked = (adminlist.getRightsByID(selID) And eRights.max) = eRights.max
    End Sub


    ''' <summary>
    ''' Overwrites the file at rootpath &amp; DPS &amp; fname in UTF-8. Encoding.UTF8 makes
    ''' StreamWriter put a byte order mark at the start. changesMade is cleared only after every
    ''' line is written; on an exception the message is shown and the flag stays set, which the save
    ''' prompts rely on.
    ''' </summary>
    Private Sub doSave(ByVal fname As String)
        Try
            Dim sw As StreamWriter
            sw = New StreamWriter(rootpath & DPS & fname, False, System.Text.Encoding.UTF8)

            For iLC As Integer = 0 To adminlist.arr_border - 1
                If adminlist.id(iLC) > 0 Then
                    ' Fields are separated by two spaces. For example, name bob, password pw and
                    ' rights 5 give "login=bob  password=pw  rights=5".
                    sw.WriteLine("login=" & adminlist.name(iLC) & "  password=" & adminlist.password(iLC) & "  rights=" & adminlist.rights(iLC).ToString)
                End If
            Next
            sw.Close()

            MsgBox("Admins.ini file has been created.", MsgBoxStyle.OkOnly, appText)
            changesMade = False
        Catch ex As Exception
            MsgBox("Error occured while writing admins.ini file: " & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, appText)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the key under the current user for writing, creating it when missing, and stores
    ''' rootpath as the string value "rootpath". It returns True on success; errors are swallowed,
    ''' and the closing handler ignores the result.
    ''' </summary>
    Private Function save_registry() As Boolean
        save_registry = False
        Try
            Dim RegKey As String = "Software\cyveRex\admininifilegenerator"
            Dim objCurrenUserReg As RegistryKey = Registry.CurrentUser.OpenSubKey(RegKey, True)
            If objCurrenUserReg Is Nothing Then
                objCurrenUserReg = Registry.CurrentUser.CreateSubKey(RegKey)
            End If

            objCurrenUserReg.SetValue("rootpath", Me.rootpath)
            objCurrenUserReg.Close()

            save_registry = True
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Starts from the Program Files folder and overrides it with the stored "rootpath" value when
    ''' both the key and the value exist. It returns False only if an exception occurred, and doIni
    ''' ignores the result.
    ''' </summary>
    Private Function load_registry() As Boolean
        load_registry = False

        Try
            rootpath = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
            Dim RegKey As String = "Software\cyveRex\admininifilegenerator"
            Dim objCurrenUserReg As RegistryKey = Registry.CurrentUser.OpenSubKey(RegKey, True)
            If objCurrenUserReg IsNot Nothing Then
                Dim myValue As Object = objCurrenUserReg.GetValue("rootpath")
                If Not myValue Is Nothing Then
                    Me.rootpath = CStr(myValue)
                End If
                objCurrenUserReg.Close()
            End If

            load_registry = True
        Catch ex As Exception
        End Try


    End Function

    ''' <summary>
    ''' Pattern shared by all thirteen single-right handlers: only changes made by the user, with
    ''' the lock off, reach setRight for the selected entry, and they mark the list changed only
    ''' when an entry is selected.
    ''' </summary>
    Private Sub CheckBox_proctected_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_proctected.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.protectname, CheckBox_proctected.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_maps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_maps.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.mapchange, CheckBox_maps.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_restart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_restart.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.restart, CheckBox_restart.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_gametype_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_gametype.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.gametype, CheckBox_gametype.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_fraglimit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_fraglimit.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.fraglimit, CheckBox_fraglimit.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_timelimit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_timelimit.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.timelimit, CheckBox_timelimit.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_kick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_kick.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.kick, CheckBox_kick.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_badcmd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_badcmd.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.badcmd, CheckBox_badcmd.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_ban_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ban.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.ban, CheckBox_ban.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_unbanip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_unbanip.CheckedChanged
        ' The box names differ from the rights they set in some handlers: unbanip sets removeban,
        ' maps sets mapchange, chat sets chatfilter, adminlist sets listadmins and proctected sets
        ' protectname.
        If Not checkboxLock Then adminlist.setRight(selID, eRights.removeban, CheckBox_unbanip.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_chat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_chat.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.chatfilter, CheckBox_chat.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_adminlist_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_adminlist.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.listadmins, CheckBox_adminlist.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    Private Sub CheckBox_rcon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_rcon.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.rcon, CheckBox_rcon.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
    End Sub

    ''' <summary>
    ''' The enable and disable part runs even while locked. Filling or clearing CheckBox_max
    ''' therefore also sets whether the other boxes can be used. Their checked values are kept,
    ''' except when the user unticks it and so clears every right.
    ''' </summary>
    Private Sub CheckBox_max_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_max.CheckedChanged
        If Not checkboxLock Then adminlist.setRight(selID, eRights.max, CheckBox_max.Checked)
        If selID > 0 And Not checkboxLock Then changesMade = True
        ' The boxes are loaded again so they show the cleared rights.
        If Not checkboxLock And Not CheckBox_max.Checked Then
            ' The lock keeps the reload from calling setRight again for each box it changes.
            checkboxLock = True
            fillRightsField()
            checkboxLock = False
        End If


        ' Enabling follows the box's current state, whether a user click or code set it, so
        ' code-driven fills also switch the single boxes on or off.
        If CheckBox_max.Checked Then
            CheckBox_adminlist.Enabled = False
            CheckBox_badcmd.Enabled = False
            CheckBox_ban.Enabled = False
            CheckBox_chat.Enabled = False
            CheckBox_fraglimit.Enabled = False
            CheckBox_gametype.Enabled = False
            CheckBox_kick.Enabled = False
            CheckBox_maps.Enabled = False
            CheckBox_proctected.Enabled = False
            CheckBox_rcon.Enabled = False
            CheckBox_restart.Enabled = False
            CheckBox_timelimit.Enabled = False
            CheckBox_unbanip.Enabled = False
        Else
            CheckBox_adminlist.Enabled = True
            CheckBox_badcmd.Enabled = True
            CheckBox_ban.Enabled = True
            CheckBox_chat.Enabled = True
            CheckBox_fraglimit.Enabled = True
            CheckBox_gametype.Enabled = True
            CheckBox_kick.Enabled = True
            CheckBox_maps.Enabled = True
            CheckBox_proctected.Enabled = True
            CheckBox_rcon.Enabled = True
            CheckBox_restart.Enabled = True
            CheckBox_timelimit.Enabled = True
            CheckBox_unbanip.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Hands the label's text to the shell, which opens it with its default handler, such as a
    ''' browser for a web address. Any failure to start it is ignored.
    ''' </summary>
    Private Sub ToolStripStatusLabel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        Try
            System.Diagnostics.Process.Start(ToolStripStatusLabel2.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub
End Class
