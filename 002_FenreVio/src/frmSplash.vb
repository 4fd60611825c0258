''' <summary>
''' Start-up window of both programs. The handheld shows it, drives ProgressBar1 and Label1 while
''' it loads, then enables Timer1, whose next tick closes it. The desktop shows it modally at
''' Opacity 0 and drives nothing: the timer starts itself, fades the window in while the bar
''' fills, and closes it once it is fully shown.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = My.Application.Info.ProductName
        If lblProduct.Text = "" Then lblProduct.Text = My.Application.Info.AssemblyName
        If Me.Opacity < 1 Then Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.Opacity < 1 Then
            Me.Opacity = Math.Min(1, Me.Opacity + 0.05)
            ProgressBar1.Value = CInt(Me.Opacity * ProgressBar1.Maximum)
        Else
            Timer1.Enabled = False
            ' Hidden first: while the handheld's main window is modal this one is disabled,
            ' and a disabled window may ignore Close.
            Me.Hide()
            Me.Close()
        End If
    End Sub

End Class
