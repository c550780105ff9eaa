''' <summary>
''' Dialog that asks the name and password of an admin. Add creates a new admin in adminlist, Edit
''' changes the one with the given id. Both return True when OK changed the list.
''' </summary>
Public Class Form_ae_admin

    Private viewType As eViewType
    Private editID As Integer

    Public Function Add() As Boolean
        viewType = eViewType.Add
        Me.Text = "add admin"
        TextBox_name.Text = ""
        TextBox_password.Text = ""
        Add = Me.ShowDialog() = Windows.Forms.DialogResult.OK
        ' Disposed once closed, so no finalizer lays it out at the program's end; the default
        ' instance is made again on the next use.
        Me.Dispose()
    End Function

    Public Function Edit(ByVal id As Integer) As Boolean
        viewType = eViewType.Edit
        editID = id
        Me.Text = "edit admin"
        TextBox_name.Text = adminlist.getAdminByID(id)
        TextBox_password.Text = adminlist.getPasswordByID(id)
        Edit = Me.ShowDialog() = Windows.Forms.DialogResult.OK
        Me.Dispose()
    End Function

    Private Sub Button_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ok.Click
        Dim _name As String = TextBox_name.Text.Trim(" ")
        Dim _password As String = TextBox_password.Text.Trim(" ")

        ' add_Line skips lines with an empty name or password, so such an admin would be lost on
        ' the next load. The dialog stays open.
        If _name = "" Or _password = "" Then
            MsgBox("Please enter a name and a password.", MsgBoxStyle.OkOnly, appText)
            Exit Sub
        End If

        If viewType = eViewType.Add Then
            ' New admins get the default rights of add_Admin.
            adminlist.add_Admin(_name, _password)
        Else
            adminlist.edit(editID, _name, _password)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
