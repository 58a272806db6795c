Imports System.Reflection

''' <summary>
''' Answers the message boxes and input boxes that the code under test shows while a test pumps
''' messages, and keeps their texts in the order they came.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    ''' <summary>What is typed into an input box before OK is pressed.</summary>
    Public Input As String = ""
    Private ReadOnly watcher As New Timer With {.Interval = 20}

    Public Sub New()
        AddHandler watcher.Tick, AddressOf Watch
        watcher.Start()
    End Sub

    Private Sub Watch(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.DialogResult = Answer
        Next
        ' An input box is a plain Form with a prompt, a text box and OK as its accept button.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is GetType(Form)).ToArray()
            Messages.Add(box.Controls.OfType(Of Label)().Single().Text)
            box.Controls.OfType(Of TextBox)().Single().Text = Input
            CType(box.AcceptButton, Button).PerformClick()
        Next
    End Sub

    ''' <summary>Runs the message loop until done() is True, failing after the given seconds.</summary>
    Public Shared Sub PumpUntil(done As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim limit As Date = Now.AddSeconds(seconds)
        While Not done() AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(done(), "timed out waiting")
    End Sub

    ''' <summary>Runs the message loop for a while, for steps that should change nothing.</summary>
    Public Shared Sub Pump(Optional milliseconds As Integer = 500)
        Dim limit As Date = Now.AddMilliseconds(milliseconds)
        While Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        watcher.Dispose()
    End Sub
End Class
