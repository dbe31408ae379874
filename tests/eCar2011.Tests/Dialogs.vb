Imports System.Reflection
Imports System.Windows.Forms

' Answers the modal windows that the program's handlers open while a test runs: each message box
' is recorded and answered with Answer; any other modal form is handed to OnDialog (which must
' close it), or closed. A WinForms timer does this, so it runs inside the modal loop.
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Property Answer As DialogResult = DialogResult.Yes
    Public Property OnDialog As Action(Of Form)

    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly seen As New HashSet(Of Form)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse seen.Contains(f) Then Continue For
            seen.Add(f)
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                f.DialogResult = Answer
            ElseIf OnDialog IsNot Nothing Then
                ' Later, so that the timer is free to answer what the callback's clicks open.
                Dim form As Form = f
                f.BeginInvoke(New MethodInvoker(Sub() OnDialog.Invoke(form)))
            Else
                f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class
