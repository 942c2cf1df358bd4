''' <summary>
''' Used as "Using New Centered_MessageBox(Me)" around a MessageBox.Show: while it lives, each
''' window that opens on this thread and was not open when it was made (the message box) is moved
''' to the centre of the owner form. A timer of the owner's message loop does the moving, so it
''' also runs while the message box is modal. A message box that is not a Form of this program
''' (the native Windows one) is left where the system puts it.
''' </summary>
Public Class Centered_MessageBox
    Implements IDisposable

    Private ReadOnly owner As Form
    Private ReadOnly openbefore As New List(Of Form)
    Private ReadOnly centred As New List(Of Form)
    Private WithEvents watch As New Timer With {.Interval = 10}

    Public Sub New(owner As Form)
        Me.owner = owner
        For Each f As Form In Application.OpenForms
            openbefore.Add(f)
        Next
        watch.Start()
    End Sub

    Private Sub watch_Tick(sender As Object, e As EventArgs) Handles watch.Tick
        For Each f As Form In Application.OpenForms
            If f Is owner OrElse openbefore.Contains(f) OrElse centred.Contains(f) OrElse Not f.Visible Then Continue For
            f.Location = New Point(owner.Left + (owner.Width - f.Width) \ 2, owner.Top + (owner.Height - f.Height) \ 2)
            centred.Add(f)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        watch.Stop()
        watch.Dispose()
    End Sub

End Class
