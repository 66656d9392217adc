Imports System.Windows.Forms
Imports Xunit

Public Class ConnectTests

    <Fact>
    Public Sub TenTicksFillTheBarAndCloseTheForm()
        Dim form As New TunnelPro.Connect()
        Dim bar As ProgressBar = form.Controls("ProgressBar1")
        Dim seen As New List(Of Integer)
        ' Show raises Load, so seen already holds the starting value when the loop first calls
        ' Last.
        AddHandler form.Load, Sub() seen.Add(bar.Value)
        AddHandler form.FormClosed, Sub() seen.Add(bar.Value)

        System.Threading.Thread.Sleep(2500)
        form.Show()
        Dim deadline = Now.AddSeconds(30)
        ' Pumps messages by hand because no Application.Run loop is running, stopping once the
        ' form is disposed or after 30 seconds.
        Do Until form.IsDisposed OrElse Now > deadline
            ' Records only changes, so repeated polls of one value add nothing.
            If bar.Value <> seen.Last() Then seen.Add(bar.Value)
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop

        Assert.True(form.IsDisposed)
        Assert.Equal({0, 10, 20, 30, 40, 50, 60, 70, 80, 90, 100}, seen)
    End Sub
End Class
