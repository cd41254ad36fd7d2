' Shows a step-by-step guide window that the user can drag by its body. On load, Timer2 fades the
' form in; once it is fully opaque, it fills Ds_petunjuk1 through OleDbDataAdapter1 and shows the
' text of the row whose first column is 1. Each Button4 click finds the row whose text matches
' Label2, reads its third column as the next key, and shows that row's text and the image path
' from its fifth column. At key 5 the button becomes "Selesai", and the next click, like Button1,
' starts Timer1 to fade the form out and dispose it.
Imports System.Data.OleDb

Public Class petunjuk

    ''' <summary>
    ''' Drag state is set on a left press and cleared on a left release, while MouseDownX and
    ''' MouseDownY keep the press point relative to the form.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private Sub petunjuk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub petunjuk_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub petunjuk_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point
            ' e.X stays relative to the form, so adding its shift from the press point moves the
            ' form by the mouse delta: pressed at 10 and moved to 14, the form moves 4 pixels
            ' right.
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Enabled = True
        Timer1.Interval = 5
        Opacity = 1
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Opacity <= 0 Then
            Timer1.Stop()
            Me.Dispose()
        Else
            ' Steps of 0.05 take the form from 1 to 0 in 20 ticks before it is disposed.
            Opacity -= 0.05
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Opacity >= 1 Then
            Dim state As Integer = 1
            With Ds_petunjuk1
                OleDbDataAdapter1.Fill(Ds_petunjuk1)
                Dim i As Integer
                For i = 0 To .petunjuk.Rows.Count - 1
                    ' The Integer key is compared with the column text by implicit conversion, and
                    ' if several rows match, the last one wins.
                    If state = .petunjuk.Rows(i).Item(0).ToString() Then
                        Label2.Text = .petunjuk.Rows(i).Item(1).ToString()
                    End If

                Next
            End With
            Label2.Show()
            Timer2.Stop()
        Else
            Opacity += 0.05
        End If
    End Sub

    Private Sub petunjuk_Load(sender As Object, e As EventArgs) Handles Me.Load
        Timer2.Enabled = True
        Timer2.Interval = 5
        Opacity = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Button4.Text = "Selesai" Then
            Timer1.Enabled = True
            Timer1.Interval = 5
            Opacity = 1
        Else
            With Ds_petunjuk1
                OleDbDataAdapter1.Fill(Ds_petunjuk1)
                Dim i As Integer
                Dim state As Integer
                For i = 0 To .petunjuk.Rows.Count - 1
                    If Label2.Text = .petunjuk.Rows(i).Item(1).ToString() Then
                        ' If no row's text matches Label2, state stays 0 and the next loop looks
                        ' for key 0.
                        state = .petunjuk.Rows(i).Item(2).ToString()
                    End If
                Next
                For i = 0 To .petunjuk.Rows.Count - 1
                    If state = .petunjuk.Rows(i).Item(0).ToString() Then
                        Label2.Text = .petunjuk.Rows(i).Item(1).ToString()
                        PictureBox1.ImageLocation = .petunjuk.Rows(i).Item(4).ToString()
                    End If
                Next
                If state = 5 Then
                    Button4.Text = "Selesai"
                End If
            End With
        End If

    End Sub
End Class
