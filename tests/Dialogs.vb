<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal dialogs that the program opens while a test runs, one answer a dialog in
''' the order given, and keeps the texts of its message boxes in Messages. Every answer must be used.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private pending As Boolean
    Private WithEvents ticker As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New(ByVal ParamArray answers() As Action(Of Form))
        For Each answer In answers
            Me.answers.Enqueue(answer)
        Next
    End Sub

    ' Presses the button with this text.
    Public Shared Function Press(ByVal text As String) As Action(Of Form)
        Return Sub(f) Find(Of Button)(f, Function(b) b.Text = text).PerformClick()
    End Function

    ' Enters a full path into a file dialog, whose name box holds the program's "admins.ini".
    Public Shared Function Choose(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   Find(Of ComboBox)(f, Function(c) c.Text = "admins.ini").Text = path
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Public Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(CType(c, T)) Then Return CType(c, T)
            Dim inner As T = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ' The answer is posted, so a dialog that it opens in turn is answered by a later tick.
    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        Dim top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If top Is Nothing Or pending Then Exit Sub
        Dim text = top.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(top)))
        If answers.Count = 0 Then
            Messages.Add("unexpected dialog " & top.Text)
            top.DialogResult = DialogResult.Cancel
            Exit Sub
        End If
        Dim answer = answers.Dequeue()
        pending = True
        top.BeginInvoke(Sub()
                            pending = False
                            answer(top)
                        End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
        Assert.Empty(answers)
        Assert.DoesNotContain(Messages, Function(m) m.StartsWith("unexpected"))
    End Sub
End Class
