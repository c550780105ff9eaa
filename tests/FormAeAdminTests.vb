''' <summary>
''' Drives the add and edit admin dialog through the main window, with a fresh global adminlist and
''' a shown Form_main for each test, then checks the list view and the stored rights. Dialogs
''' answers each modal window in turn, and its disposal at End Using fails the test if an answer is
''' left unused.
''' </summary>
Public Class FormAeAdminTests
    Implements IDisposable

    Private ReadOnly main As New Form_main

    Public Sub New()
        adminlist = New cl_List
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Types both fields and presses OK; the cast fails if the top modal window is not a
    ''' Form_ae_admin.
    ''' </summary>
    Private Shared Function Fill(ByVal name As String, ByVal password As String) As Action(Of Form)
        Return Sub(f)
                   Dim dialog = CType(f, Form_ae_admin)
                   dialog.TextBox_name.Text = name
                   dialog.TextBox_password.Text = password
                   dialog.Button_ok.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub Add_ListsTheNewAdminWithDefaultRights()
        Using answers As New Dialogs(Fill("newbie", "pw9"))
            main.Button5.PerformClick()
        End Using
        Assert.Equal({"newbie pw9"}, FormMainTests.Names(main))
        main.ListView2.Items(0).Selected = True
        ' The default rights 2049 show as the protected and adminlist boxes checked.
        Assert.True(main.CheckBox_proctected.Checked And main.CheckBox_adminlist.Checked)
        Assert.Equal(2049, adminlist.rights(0))
    End Sub

    <Fact>
    Public Sub Edit_ShowsAndStoresNameAndPassword()
        Dim shown As String = ""
        ' The second answer reads the fields that Edit filled in before it overwrites them.
        Using answers As New Dialogs(Fill("amy", "a1"), Sub(f)
                                                            Dim dialog = CType(f, Form_ae_admin)
                                                            shown = dialog.TextBox_name.Text & " " & dialog.TextBox_password.Text
                                                            Fill("amy2", "a2")(f)
                                                        End Sub)
            main.Button5.PerformClick()
            main.ListView2.Items(0).Selected = True
            main.Button6.PerformClick()
        End Using
        Assert.Equal("amy a1", shown)
        Assert.Equal({"amy2 a2"}, FormMainTests.Names(main))
    End Sub

    <Fact>
    Public Sub EmptyField_IsRefusedAndCancelAddsNothing()
        ' The name trims to empty, so OK keeps the dialog open behind the message box, and Cancel
        ' then closes it without adding anything.
        Using answers As New Dialogs(Fill(" ", "pw"), Dialogs.Press("OK"), Dialogs.Press("Cancel"))
            main.Button5.PerformClick()
            Assert.Equal({"Please enter a name and a password."}, answers.Messages)
        End Using
        Assert.Empty(FormMainTests.Names(main))
        Assert.Equal(0, adminlist.arr_border)
    End Sub
End Class
