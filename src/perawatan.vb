Imports System.Data.OleDb
Public Class perawatan
    ''' <summary>
    ''' IsFormBeingDragged, MouseDownX and MouseDownY are the drag state shared by the three mouse
    ''' handlers. The two coordinates hold the point where the left button went down, relative to
    ''' the form.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    ''' <summary>
    ''' A drag starts only on the left button. The grab point is stored so that MouseMove can keep
    ''' the cursor over the same spot of the form.
    ''' </summary>
    Private Sub perawatan_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub perawatan_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to the form, so their difference from the grab point is how far the
    ''' cursor has moved. Shifting Location by that amount puts the grab point back under the
    ''' cursor. For example, if the form was grabbed at (10,10) and the cursor is now at (15,12),
    ''' the form moves 5 right and 2 down.
    ''' </summary>
    Private Sub perawatan_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub
    ''' <summary>
    ''' The form opens fully transparent, with the labels and all thirteen pictures hidden. Timer1
    ''' fades it in and then fills them with the first step.
    ''' </summary>
    Private Sub perawatan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Timer1.Interval = 5
        Me.Opacity = 0

        Label1.Hide()
        Label2.Hide()

        pic1.Visible = False
        pic2.Visible = False
        pic3.Visible = False
        pic4.Visible = False
        pic5.Visible = False
        pic6.Visible = False
        pic7.Visible = False
        pic8.Visible = False
        pic9.Visible = False
        pic10.Visible = False
        pic11.Visible = False
        pic12.Visible = False
        pic13.Visible = False
    End Sub

    ''' <summary>
    ''' Each tick raises Opacity by 0.05, so going from 0 to 1 takes about 20 ticks. The first step
    ''' is loaded only once the form is opaque.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (Me.Opacity >= 1) Then
            ' The first step is loaded only while home is still enabled. Home is disposed right
            ' after.
            If home.Enabled = True Then
                Dim Counter As Integer
                Dim state As Integer = 1
                With Ds_perawatan1
                    OleDbDataAdapter1.Fill(Ds_perawatan1)
                    For Counter = 0 To .perawatan.Rows.Count - 1
                        ' Comparing the Integer state with the cell text converts the text to a
                        ' number. If several rows match, the last one wins. If none match, the
                        ' labels keep their designer text.
                        If state = Ds_perawatan1.perawatan.Rows(Counter).Item(0).ToString Then
                            Label1.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(1).ToString
                            Label2.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(2).ToString
                        End If
                    Next
                End With
                Label1.Show()
                Label2.Show()

                pic1.Visible = True
                home.Dispose()
            End If
            ' The timer is stopped in both branches, so the loading runs at most once per form.
            Timer1.Stop()
        Else
            Me.Opacity = Me.Opacity + 0.05
        End If
    End Sub

    ''' <summary>
    ''' Stepping back works like Button4's forward step, but it reads column 4 of the current row.
    ''' Column 4 holds the column 0 number of the step to return to.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Counter As Integer
        Dim state As Integer
        With Ds_perawatan1
            OleDbDataAdapter1.Fill(Ds_perawatan1)
            ' Label2's text is the only link to the current row. If no row has that text in column
            ' 2, state stays 0.
            For Counter = 0 To .perawatan.Rows.Count - 1
                If Label2.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(2).ToString Then state = Ds_perawatan1.perawatan.Rows(Counter).Item(4).ToString
            Next
            For Counter = 0 To .perawatan.Rows.Count - 1
                If state = Ds_perawatan1.perawatan.Rows(Counter).Item(0).ToString Then
                    Label1.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(1).ToString
                    Label2.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(2).ToString
                End If
            Next
            ' state stays 0 when back is 0 or no row matches the shown text. In that case
            ' the picture is kept and home is shown.
            If state = 0 Then
            Else
                pic1.Visible = False
                pic2.Visible = False
                pic3.Visible = False
                pic4.Visible = False
                pic5.Visible = False
                pic6.Visible = False
                pic7.Visible = False
                pic8.Visible = False
                pic9.Visible = False
                pic10.Visible = False
                pic11.Visible = False
                pic12.Visible = False
                pic13.Visible = False
            End If
            ' A state from 1 to 13 shows exactly one picture. Any other nonzero state leaves every
            ' picture hidden.
            If state = 1 Then
                pic1.Visible = True
            ElseIf state = 2 Then
                pic2.Visible = True
            ElseIf state = 3 Then
                pic3.Visible = True
            ElseIf state = 4 Then
                pic4.Visible = True
            ElseIf state = 5 Then
                pic5.Visible = True
            ElseIf state = 6 Then
                pic6.Visible = True
            ElseIf state = 7 Then
                pic7.Visible = True
            ElseIf state = 8 Then
                pic8.Visible = True
            ElseIf state = 9 Then
                pic9.Visible = True
            ElseIf state = 10 Then
                pic10.Visible = True
            ElseIf state = 11 Then
                pic12.Visible = True
            ElseIf state = 12 Then
                pic11.Visible = True
            ElseIf state = 13 Then
                pic13.Visible = True
            End If
            If state = 0 Then
                home.Show()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Clicking this button starts the fade-out. Opacity is reset to 1 so that Timer2 always starts
    ''' from fully visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer2.Enabled = True
        Timer2.Interval = 5
        Me.Opacity = 1
    End Sub

    ''' <summary>
    ''' Each tick lowers Opacity by 0.05. At 0 the timer is stopped before Dispose, so no further
    ''' tick touches the disposed form.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If (Me.Opacity <= 0) Then
            Timer2.Stop()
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
    ''' Button4 is both the forward button and the finish button. Its own text tells which role it
    ''' has, and that text is set below when the last step is reached.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button4.Text = "Selesai" Then
            home.Show()
        Else
            Dim Counter As Integer
            Dim state As Integer
        With Ds_perawatan1
            OleDbDataAdapter1.Fill(Ds_perawatan1)
            For Counter = 0 To .perawatan.Rows.Count - 1
                ' Column 3 of the row whose column 2 matches Label2 gives the column 0 number of
                ' the next step. For example, if that cell holds 2, the row with 2 in column 0
                ' fills both labels and pic2 is shown.
                If Label2.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(2).ToString Then state = Ds_perawatan1.perawatan.Rows(Counter).Item(3).ToString
            Next
            For Counter = 0 To .perawatan.Rows.Count - 1
                If state = Ds_perawatan1.perawatan.Rows(Counter).Item(0).ToString Then
                    Label1.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(1).ToString
                    Label2.Text = Ds_perawatan1.perawatan.Rows(Counter).Item(2).ToString
                End If
            Next
            ' Unlike Button5, this step hides the pictures even when state is 0. So when no row
            ' matches, no picture is left showing.
            pic1.Visible = False
            pic2.Visible = False
            pic3.Visible = False
            pic4.Visible = False
            pic5.Visible = False
            pic6.Visible = False
            pic7.Visible = False
            pic8.Visible = False
            pic9.Visible = False
            pic10.Visible = False
            pic11.Visible = False
            pic12.Visible = False
            pic13.Visible = False

            If state = 1 Then
                pic1.Visible = True
            ElseIf state = 2 Then
                pic2.Visible = True
            ElseIf state = 3 Then
                pic3.Visible = True
            ElseIf state = 4 Then
                pic4.Visible = True
            ElseIf state = 5 Then
                pic5.Visible = True
            ElseIf state = 6 Then
                pic6.Visible = True
            ElseIf state = 7 Then
                pic7.Visible = True
            ElseIf state = 8 Then
                pic8.Visible = True
            ElseIf state = 9 Then
                pic9.Visible = True
            ElseIf state = 10 Then
                pic10.Visible = True
            ElseIf state = 11 Then
                pic12.Visible = True
            ElseIf state = 12 Then
                pic11.Visible = True
            ElseIf state = 13 Then
                pic13.Visible = True
            End If

            ' When the new step's column 1 text is "Sekian", the button becomes "Selesai" and
            ' Button5 is hidden. The next click on Button4 then takes the first branch and shows
            ' home.
            If Label1.Text = "Sekian" Then
                Button4.Text = "Selesai"

                Button5.Hide()
        End If
        End With
        End If
    End Sub

End Class
