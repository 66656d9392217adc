''' <summary>
''' Fills the progress bar ten points per timer tick, starting from zero at load, and closes the
''' form once the count reaches 100.
''' </summary>
Public Class Connect

    Inherits System.Windows.Forms.Form

    Private countit As Integer = 0

    Private Sub Connect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 0
        countit = 0
    End Sub

    Private Sub tunnelTime_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles tunnelTime.Elapsed

        countit = countit + 10
        ' Caps the count at 100, so the tenth tick closes the form.
        If countit > 100 Then countit = 100

        ProgressBar1.Value = countit

        If countit = 100 Then
            Me.Close()
        End If
    End Sub
End Class
