''' <summary>
''' Start screen. Each Mulai button opens one wizard, and the wizard disposes this form once its
''' first step is on screen.
''' </summary>
Public Class home

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1 fades the form out and disposes it.
        Timer1.Enabled = True
        Timer1.Interval = 5
        Me.Opacity = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.Opacity <= 0 Then
            Timer1.Stop()
            Me.Dispose()
        Else
            Me.Opacity = Me.Opacity - 0.05
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        petunjuk.Show()
    End Sub

    ''' <summary>
    ''' A wizard stays open after its Selesai. Setting its default instance to Nothing disposes that
    ''' earlier window, so Mulai always opens a fresh one at the first step.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        pertanyaan = Nothing
        pertanyaan.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        perawatan = Nothing
        perawatan.Show()
    End Sub
End Class
