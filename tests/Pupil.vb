Imports System.Reflection

''' <summary>
''' Answers the modal MessageBox and InputBox dialogs that the forms open, as the pupil would,
''' and keeps what they said. A Windows Forms timer ticks inside their modal loops.
''' </summary>
Friend Class Pupil
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Questions As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    Public YesNo As DialogResult = DialogResult.No
    ''' <summary>The label that the pupil reads while an InputBox asks; its text is kept as the question.</summary>
    Public Board As Label
    Private WithEvents Clock As New Timer With {.Interval = 10, .Enabled = True}

    Public Sub New()
        ' Takes up the quit message that an earlier Application.Exit left on this thread, which
        ' would end the next modal loop at once.
        Application.DoEvents()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(dialog)))
                dialog.DialogResult = YesNo
                dialog.Close()
            Else
                Questions.Add(If(Board Is Nothing, dialog.Controls.OfType(Of Label)().Single().Text, Board.Text))
                ' Out of answers, the pupil leaves the box empty.
                dialog.Controls.OfType(Of TextBox)().Single().Text = If(Answers.Count > 0, Answers.Dequeue(), "")
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Shows the program's default instance of the form, the one that My.Forms hands out.</summary>
    Public Shared Function Open(Of T As Form)() As T
        Dim project = GetType(T).Assembly.GetType(GetType(T).Namespace & ".My.MyProject")
        Dim forms = project.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim form = CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
        form.Show()
        Return form
    End Function

    ''' <summary>Types the text into the box one character at a time.</summary>
    Public Shared Sub Type(box As TextBox, text As String)
        For Each character In text
            box.Text &= character
        Next
    End Sub

    ''' <summary>Clicks a label, whose Click handler is reached through the protected OnClick.</summary>
    Public Shared Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
        For Each leftOpen In Application.OpenForms.Cast(Of Form)().ToList()
            leftOpen.Dispose()
        Next
    End Sub
End Class
