''' <summary>
''' Walks the user through a chain of steps stored in the solusi table of Ds_solusi1, where column 0
''' is the step number, columns 1 and 2 fill Label1 and Label2, columns 3 and 4 label the two
''' answers, columns 5 and 6 give the next step for the first or second answer, and column 7 gives
''' the step to go back to. Label2 keeps the current step's column 2 text, and Button4 and Button5
''' find the current row by matching that text, then load the target row and show the picture box
''' mapped to its step number. Timer1 fades the form in and, if home is enabled, loads step 1 and
''' disposes home; Button1 starts Timer2, which fades the form out and disposes it. A step whose two
''' answers both read "kosong" ends the chain by turning Button4 into "Selesai", which shows home.
''' Three mouse handlers share a drag flag and the press position so the form can be dragged by its
''' surface.
''' </summary>
Public Class pertanyaan
    ''' <summary>
    ''' True only between a left-button press and release on the form surface; MouseMove moves the
    ''' form only while it is set.
    ''' </summary>
    Private IsFormBeingDragged As Boolean = False
    ''' <summary>
    ''' Cursor position at the press, in form client coordinates, kept so every move can shift the
    ''' form by how far the cursor has moved from that point.
    ''' </summary>
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub pertanyaan_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Only the left button starts a drag; other buttons leave the flag as it is.
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub pertanyaan_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    ''' <summary>
    ''' Because e.X and e.Y are relative to the form and the form follows the cursor, the offset
    ''' from the press point is the shift to apply. Example: pressed at (10,10) with the form at
    ''' (200,100), a move to (15,12) puts the form at (205,102), after which the cursor is back at
    ''' (10,10) in form coordinates.
    ''' </summary>
    Private Sub pertanyaan_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim tempPoint As Point
            tempPoint.X = Me.Location.X + (e.X - MouseDownX)
            tempPoint.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = tempPoint
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Setting Opacity to 1 first makes Timer2 count down from full opacity, which takes about
    ''' twenty ticks of 0.05 before the form disposes itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer2.Enabled = True
        Timer2.Interval = 5
        Me.Opacity = 1
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        petunjuk.Show()
    End Sub

    ''' <summary>
    ''' The question controls stay hidden until Timer1 has finished the fade-in and loaded step 1,
    ''' and Opacity 0 is the point Timer1 counts up from.
    ''' </summary>
    Private Sub pertanyaan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True ' Timer animasi form
        Timer1.Interval = 5 ' Kecepatan animasi form
        Me.Opacity = 0 ' Nilai transparan animasi form

        ' Button4 stays disabled until an answer is checked, so it cannot advance without a
        ' choice.
        Button4.Enabled = False
        Label1.Hide()
        Label2.Hide()
        RadioButton1.Hide()
        RadioButton2.Hide()
    End Sub

    ''' <summary>
    ''' Moves back: takes the current row's column 7 as the target step and loads that row the same
    ''' way Button4_Click loads the next one.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Stays 0 when no row's column 2 matches Label2, and 0 is treated as leaving the chain:
        ' the pictures are left as they are and home is shown.
        Dim state As Integer
        With Ds_solusi1
            Me.OleDbDataAdapter1.Fill(Me.Ds_solusi1) '-------------load data dari data adapter-------------------------

            'tampung state back
            For i As Integer = 0 To Ds_solusi1.solusi.Rows.Count - 1
                ' Label2 serves as the key to the current row; the loop does not stop at a match,
                ' so if several rows share that text the last one decides. The column 7 text is
                ' converted to Integer on assignment.
                If Label2.Text = Ds_solusi1.solusi.Rows(i).Item(2).ToString Then
                    state = Ds_solusi1.solusi.Rows(i).Item(7).ToString
                End If
            Next

            'tampilkan pertanyaan dari state back
            For j As Integer = 0 To Ds_solusi1.solusi.Rows.Count - 1
                ' Under VB's loose typing the Integer is compared with the column 0 text as a
                ' number, so a step stored as "12" matches state 12.
                If state = Ds_solusi1.solusi.Rows(j).Item(0).ToString Then
                    Label1.Text = Ds_solusi1.solusi.Rows(j).Item(1).ToString
                    Label2.Text = Ds_solusi1.solusi.Rows(j).Item(2).ToString
                    RadioButton1.Text = Ds_solusi1.solusi.Rows(j).Item(3).ToString
                    RadioButton2.Text = Ds_solusi1.solusi.Rows(j).Item(4).ToString
                    ' As in Button4_Click, an answer marked "kosong" is hidden and any other is shown.
                    RadioButton1.Enabled = RadioButton1.Text <> "kosong"
                    RadioButton1.Visible = RadioButton1.Enabled
                    RadioButton2.Enabled = RadioButton2.Text <> "kosong"
                    RadioButton2.Visible = RadioButton2.Enabled
                End If
            Next

            ' Clearing a checked button raises its CheckedChanged, which enables Button4, so
            ' Button4 must be disabled only after both are cleared; swapping these steps would
            ' leave it enabled with no answer chosen.
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            Button4.Enabled = False

            ' With state 0 the current picture stays on screen; otherwise every picture is hidden
            ' so that only the one for the new step shows.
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
            pic14.Visible = False
            pic15.Visible = False
            pic16.Visible = False
            pic17.Visible = False
            pic18.Visible = False
            pic19.Visible = False
            pic20.Visible = False
            pic21.Visible = False
            pic22.Visible = False
            pic23.Visible = False
            pic24.Visible = False
            pic25.Visible = False
            pic26.Visible = False
            pic27.Visible = False
            pic28.Visible = False
            pic29.Visible = False
            pic30.Visible = False
            pic31.Visible = False
            pic32.Visible = False
            pic33.Visible = False
            pic34.Visible = False
            pic35.Visible = False
            pic36.Visible = False
            pic37.Visible = False
            pic38.Visible = False
            pic39.Visible = False
            pic40.Visible = False
            pic41.Visible = False
            pic42.Visible = False
            pic43.Visible = False
            pic44.Visible = False
            pic45.Visible = False
            pic46.Visible = False
            pic47.Visible = False
            pic48.Visible = False
            pic49.Visible = False
            pic50.Visible = False

            End If


            ' Maps step numbers to picture boxes. The numbers do not line up (step 4 shows pic6,
            ' step 5 shows pic4) and some pictures serve several steps, such as pic2 for steps 2,
            ' 23 and 44 and pic29 for 33, 34 and 43. A step outside 1 to 59 shows no picture. The
            ' same table is repeated in Button4_Click, so both copies need the same edit.
            If state = 1 Then
                pic1.Visible = True
            ElseIf state = 2 Then
                pic2.Visible = True
            ElseIf state = 3 Then
                pic3.Visible = True
            ElseIf state = 4 Then
                pic6.Visible = True
            ElseIf state = 5 Then
                pic4.Visible = True
            ElseIf state = 6 Then
                pic5.Visible = True
            ElseIf state = 7 Then
                pic8.Visible = True
            ElseIf state = 8 Then
                pic12.Visible = True
            ElseIf state = 9 Then
                pic10.Visible = True
            ElseIf state = 10 Then
                pic7.Visible = True
            ElseIf state = 11 Then
                pic13.Visible = True
            ElseIf state = 12 Then
                pic14.Visible = True
            ElseIf state = 13 Then
                pic15.Visible = True
            ElseIf state = 14 Then
                pic17.Visible = True
            ElseIf state = 15 Then
                pic16.Visible = True
            ElseIf state = 16 Then
                pic18.Visible = True
            ElseIf state = 17 Then
                pic28.Visible = True
            ElseIf state = 18 Then
                pic19.Visible = True
            ElseIf state = 19 Then
                pic20.Visible = True
            ElseIf state = 20 Then
                pic21.Visible = True
            ElseIf state = 21 Then
                pic25.Visible = True
            ElseIf state = 22 Then
                pic26.Visible = True
            ElseIf state = 23 Then
                pic2.Visible = True
            ElseIf state = 24 Then
                pic22.Visible = True
            ElseIf state = 25 Then
                pic24.Visible = True
            ElseIf state = 26 Then
                pic23.Visible = True
            ElseIf state = 27 Then
                pic30.Visible = True
            ElseIf state = 28 Then
                pic32.Visible = True
            ElseIf state = 29 Then
                pic27.Visible = True
            ElseIf state = 30 Then
                pic31.Visible = True
            ElseIf state = 31 Then
                pic40.Visible = True
            ElseIf state = 32 Then
                pic33.Visible = True
            ElseIf state = 33 Then
                pic29.Visible = True
            ElseIf state = 34 Then
                pic29.Visible = True
            ElseIf state = 35 Then
                pic35.Visible = True
            ElseIf state = 36 Then
                pic34.Visible = True
            ElseIf state = 37 Then
                pic36.Visible = True
            ElseIf state = 38 Then
                pic37.Visible = True
            ElseIf state = 39 Then
                pic8.Visible = True
            ElseIf state = 40 Then
                pic11.Visible = True
            ElseIf state = 41 Then
                pic9.Visible = True
            ElseIf state = 42 Then
                pic38.Visible = True
            ElseIf state = 43 Then
                pic29.Visible = True
            ElseIf state = 44 Then
                pic2.Visible = True
            ElseIf state = 45 Then
                pic3.Visible = True
            ElseIf state = 46 Then
                pic39.Visible = True
            ElseIf state = 47 Then
                pic41.Visible = True
            ElseIf state = 48 Then
                pic46.Visible = True
            ElseIf state = 49 Then
                pic49.Visible = True
            ElseIf state = 50 Then
                pic42.Visible = True
            ElseIf state = 51 Then
                pic43.Visible = True
            ElseIf state = 52 Then
                pic39.Visible = True
            ElseIf state = 53 Then
                pic17.Visible = True
            ElseIf state = 54 Then
                pic44.Visible = True
            ElseIf state = 55 Then
                pic36.Visible = True
            ElseIf state = 56 Then
                pic48.Visible = True
            ElseIf state = 57 Then
                pic47.Visible = True
            ElseIf state = 58 Then
                pic45.Visible = True
            ElseIf state = 59 Then
                pic50.Visible = True
       
            End If

            ' State 0 means no back step was found, so home is shown while this form stays open.
            If state = 0 Then
                home.Show()
            Else
               
            End If
        End With
    End Sub

    ''' <summary>
    ''' Raises Opacity by 0.05 per tick, about twenty ticks from 0, and on the tick where it reaches
    ''' 1 loads the first step at most once and stops itself.
    ''' </summary>
    Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.Opacity >= 1 Then ' Kondisi jika transparan animasi form mencapai 1
            ' Step 1 is loaded only while home is enabled; otherwise the fade ends with the
            ' question controls still hidden. home is disposed once step 1 is on screen.
            If home.Enabled = True Then
                Dim state As Integer = 1 ' Step awal state menu diagnaboard
                With Ds_solusi1 'Proses kolom dari db
                    Me.OleDbDataAdapter1.Fill(Me.Ds_solusi1) '-------------load data dari data adapter-------------------------

                    For i As Integer = 0 To Ds_solusi1.solusi.Rows.Count - 1
                        ' Same numeric comparison as in the click handlers, but this load shows
                        ' both radio buttons without checking for "kosong", so step 1's answer
                        ' texts appear as they stand.
                        If state = Ds_solusi1.solusi.Rows(i).Item(0).ToString Then
                            Label1.Text = Ds_solusi1.solusi.Rows(i).Item(1).ToString
                            Label2.Text = Ds_solusi1.solusi.Rows(i).Item(2).ToString
                            RadioButton1.Text = Ds_solusi1.solusi.Rows(i).Item(3).ToString
                            RadioButton2.Text = Ds_solusi1.solusi.Rows(i).Item(4).ToString
                        End If
                    Next     'Proses loop jika terdapat state yang sama

                    Label1.Show()
                    Label2.Show()
                    RadioButton1.Show()
                    RadioButton2.Show()
                    ' pic1 is also the picture the click handlers' table gives to step 1.
                    pic1.Visible = True
                    home.Dispose()
                End With
            End If
            Timer1.Stop() ' Hentikan timer
            Exit Sub
        End If
        Me.Opacity = Me.Opacity + 0.05 ' untuk tampilan tampil perlahan form
    End Sub

    ''' <summary>
    ''' Either answer enables Button4. This also fires when a checked button is cleared in code,
    ''' which is why both click handlers disable Button4 after clearing the checks.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Button4.Enabled = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Button4.Enabled = True
    End Sub

    ''' <summary>
    ''' Advances to the step chosen by the checked answer, or, once the chain has ended and the
    ''' button reads "Selesai", only shows home.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button4.Text = "Selesai" Then
            home.Show()
        Else

            ' Stays 0 if no row matches Label2; the second loop then changes the display only if
            ' some row has step number 0, while all pictures are still hidden below.
            Dim state As Integer

            With Ds_solusi1
                Me.OleDbDataAdapter1.Fill(Me.Ds_solusi1) '-------------load data dari data adapter-------------------------

                'tampung state next iya atau next tidak
                For i As Integer = 0 To Ds_solusi1.solusi.Rows.Count - 1
                    If Label2.Text = Ds_solusi1.solusi.Rows(i).Item(2).ToString Then
                        ' Column 5 holds the next step when the first answer is checked; in every
                        ' other case column 6 is used.
                        If RadioButton1.Checked = True Then
                            state = Ds_solusi1.solusi.Rows(i).Item(5).ToString
                        Else
                            state = Ds_solusi1.solusi.Rows(i).Item(6).ToString
                        End If
                    End If
                Next

                For j As Integer = 0 To Ds_solusi1.solusi.Rows.Count - 1
                    If state = Ds_solusi1.solusi.Rows(j).Item(0).ToString Then
                        Label1.Text = Ds_solusi1.solusi.Rows(j).Item(1).ToString
                        Label2.Text = Ds_solusi1.solusi.Rows(j).Item(2).ToString

                        ' The text "kosong" in column 3 or 4 means the step offers no such answer.
                        ' The radio button is disabled and hidden rather than given that text as a
                        ' choice. A step that offers the answer shows it again.
                        If Ds_solusi1.solusi.Rows(j).Item(3).ToString = "kosong" Then
                            RadioButton1.Text = Ds_solusi1.solusi.Rows(j).Item(3).ToString
                            RadioButton1.Enabled = False
                            RadioButton1.Hide()
                        Else
                            RadioButton1.Text = Ds_solusi1.solusi.Rows(j).Item(3).ToString
                            RadioButton1.Enabled = True
                            RadioButton1.Show()
                        End If

                        If Ds_solusi1.solusi.Rows(j).Item(4).ToString = "kosong" Then
                            RadioButton2.Text = Ds_solusi1.solusi.Rows(j).Item(4).ToString
                            RadioButton2.Enabled = False
                            RadioButton2.Hide()
                        Else
                            RadioButton2.Text = Ds_solusi1.solusi.Rows(j).Item(4).ToString
                            RadioButton2.Enabled = True
                            RadioButton2.Show()
                        End If
                    End If
                Next

                ' Clearing the checks raises CheckedChanged and re-enables Button4; the final
                ' branch below disables it again when the new step still needs an answer.
                RadioButton1.Checked = False
                RadioButton2.Checked = False


                ' Every picture is hidden here whatever the step, unlike Button5_Click, which
                ' keeps the current one when its step is 0.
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
                pic14.Visible = False
                pic15.Visible = False
                pic16.Visible = False
                pic17.Visible = False
                pic18.Visible = False
                pic19.Visible = False
                pic20.Visible = False
                pic21.Visible = False
                pic22.Visible = False
                pic23.Visible = False
                pic24.Visible = False
                pic25.Visible = False
                pic26.Visible = False
                pic27.Visible = False
                pic28.Visible = False
                pic29.Visible = False
                pic30.Visible = False
                pic31.Visible = False
                pic32.Visible = False
                pic33.Visible = False
                pic34.Visible = False
                pic35.Visible = False
                pic36.Visible = False
                pic37.Visible = False
                pic38.Visible = False
                pic39.Visible = False
                pic40.Visible = False
                pic41.Visible = False
                pic42.Visible = False
                pic43.Visible = False
                pic44.Visible = False
                pic45.Visible = False
                pic46.Visible = False
                pic47.Visible = False
                pic48.Visible = False
                pic49.Visible = False
                pic50.Visible = False

                ' Same step-to-picture table as in Button5_Click; for example, an answer that
                ' leads to step 17 shows pic28.
                If state = 1 Then
                    pic1.Visible = True
                ElseIf state = 2 Then
                    pic2.Visible = True
                ElseIf state = 3 Then
                    pic3.Visible = True
                ElseIf state = 4 Then
                    pic6.Visible = True
                ElseIf state = 5 Then
                    pic4.Visible = True
                ElseIf state = 6 Then
                    pic5.Visible = True
                ElseIf state = 7 Then
                    pic8.Visible = True
                ElseIf state = 8 Then
                    pic12.Visible = True
                ElseIf state = 9 Then
                    pic10.Visible = True
                ElseIf state = 10 Then
                    pic7.Visible = True
                ElseIf state = 11 Then
                    pic13.Visible = True
                ElseIf state = 12 Then
                    pic14.Visible = True
                ElseIf state = 13 Then
                    pic15.Visible = True
                ElseIf state = 14 Then
                    pic17.Visible = True
                ElseIf state = 15 Then
                    pic16.Visible = True
                ElseIf state = 16 Then
                    pic18.Visible = True
                ElseIf state = 17 Then
                    pic28.Visible = True
                ElseIf state = 18 Then
                    pic19.Visible = True
                ElseIf state = 19 Then
                    pic20.Visible = True
                ElseIf state = 20 Then
                    pic21.Visible = True
                ElseIf state = 21 Then
                    pic25.Visible = True
                ElseIf state = 22 Then
                    pic26.Visible = True
                ElseIf state = 23 Then
                    pic2.Visible = True
                ElseIf state = 24 Then
                    pic22.Visible = True
                ElseIf state = 25 Then
                    pic24.Visible = True
                ElseIf state = 26 Then
                    pic23.Visible = True
                ElseIf state = 27 Then
                    pic30.Visible = True
                ElseIf state = 28 Then
                    pic32.Visible = True
                ElseIf state = 29 Then
                    pic27.Visible = True
                ElseIf state = 30 Then
                    pic31.Visible = True
                ElseIf state = 31 Then
                    pic40.Visible = True
                ElseIf state = 32 Then
                    pic33.Visible = True
                ElseIf state = 33 Then
                    pic29.Visible = True
                ElseIf state = 34 Then
                    pic29.Visible = True
                ElseIf state = 35 Then
                    pic35.Visible = True
                ElseIf state = 36 Then
                    pic34.Visible = True
                ElseIf state = 37 Then
                    pic36.Visible = True
                ElseIf state = 38 Then
                    pic37.Visible = True
                ElseIf state = 39 Then
                    pic8.Visible = True
                ElseIf state = 40 Then
                    pic11.Visible = True
                ElseIf state = 41 Then
                    pic9.Visible = True
                ElseIf state = 42 Then
                    pic38.Visible = True
                ElseIf state = 43 Then
                    pic29.Visible = True
                ElseIf state = 44 Then
                    pic2.Visible = True
                ElseIf state = 45 Then
                    pic3.Visible = True
                ElseIf state = 46 Then
                    pic39.Visible = True
                ElseIf state = 47 Then
                    pic41.Visible = True
                ElseIf state = 48 Then
                    pic46.Visible = True
                ElseIf state = 49 Then
                    pic49.Visible = True
                ElseIf state = 50 Then
                    pic42.Visible = True
                ElseIf state = 51 Then
                    pic43.Visible = True
                ElseIf state = 52 Then
                    pic39.Visible = True
                ElseIf state = 53 Then
                    pic17.Visible = True
                ElseIf state = 54 Then
                    pic44.Visible = True
                ElseIf state = 55 Then
                    pic36.Visible = True
                ElseIf state = 56 Then
                    pic48.Visible = True
                ElseIf state = 57 Then
                    pic47.Visible = True
                ElseIf state = 58 Then
                    pic45.Visible = True
                ElseIf state = 59 Then
                    pic50.Visible = True

                End If


                ' Both buttons disabled means the new step offered neither answer, so it is the
                ' last one: Button4 becomes the "Selesai" button that shows home, and Button5 is
                ' hidden, so going back from the end is not possible. Otherwise Button4 waits for
                ' a fresh answer.
                If RadioButton1.Enabled = False And RadioButton2.Enabled = False Then
                    Button4.Text = "Selesai"
                    Button5.Hide()
                Else
                    Button4.Enabled = False
                End If

            End With

        End If
    End Sub

    ''' <summary>
    ''' Lowers Opacity by 0.05 per tick, about twenty ticks after Button1 sets it to 1, and stops
    ''' the timer before disposing the form so no further tick reaches it.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Me.Opacity <= 0 Then ' Kondisi jika transparan animasi form sudah mencapai 0
            Timer2.Stop() ' Hentikan timer
            Me.Dispose()
            Exit Sub
        End If
        Me.Opacity = Me.Opacity - 0.05
    End Sub
End Class
