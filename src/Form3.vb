''' <summary>
''' Runs a timed letter hunt in which the player clicks hidden letter pictures, penalty pictures and
''' start or pause buttons. Each letter click removes its letter from ListBox1, and the game is won
''' once a single list item remains. Penalty clicks rewrite the remaining count in Label1, and
''' Timer1 counts Label2 down each tick. Winning, using the last penalty or running out of time
''' stops the timer, shows a message and ends the application with End.
''' </summary>
Public Class Form3

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' Removing a letter that is no longer listed does nothing, and hiding the picture prevents
        ' a second click on it.
        ListBox1.Items.Remove("М")
        PictureBox5.Hide()

        ' A win is declared when exactly one item is left rather than zero, so the list must start
        ' with one extra item besides the five letters.
        If ListBox1.Items.Count() = 1 Then
            Timer1.Stop()
            ' The message box blocks until it is dismissed, and the End statement that follows
            ' then terminates the whole application.
            MsgBox("Вы нашли все буквы!", , " ")
            End
        End If

    End Sub


    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ListBox1.Items.Remove("Б")
        PictureBox4.Hide()

        If ListBox1.Items.Count() = 1 Then
            Timer1.Stop()
            MsgBox("Вы нашли все буквы!", , " ")
            End
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ListBox1.Items.Remove("Д")
        PictureBox1.Hide()

        If ListBox1.Items.Count() = 1 Then
            Timer1.Stop()
            MsgBox("Вы нашли все буквы!", , " ")
            End
        End If

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ListBox1.Items.Remove("Ю")
        PictureBox2.Hide()

        If ListBox1.Items.Count() = 1 Then
            Timer1.Stop()
            MsgBox("Вы нашли все буквы!", , " ")
            End
        End If

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ListBox1.Items.Remove("Ж")
        PictureBox3.Hide()

        If ListBox1.Items.Count() = 1 Then
            Timer1.Stop()
            MsgBox("Вы нашли все буквы!", , " ")
            End
        End If

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Each penalty picture writes its own fixed count instead of decrementing, so the label
        ' shows whichever value belongs to the picture clicked last.
        Label1.Text = "Штрафные клики: 7"
        PictureBox6.Hide()
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Label1.Text = "Штрафные клики: 6"
        PictureBox7.Hide()
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Label1.Text = "Штрафные клики: 5"
        PictureBox8.Hide()
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Label1.Text = "Штрафные клики: 4"
        PictureBox9.Hide()
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Label1.Text = "Штрафные клики: 3"
        PictureBox10.Hide()
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Label1.Text = "Штрафные клики: 2"
        PictureBox11.Hide()
    End Sub
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Label1.Text = "Штрафные клики: 1"
        PictureBox12.Hide()
    End Sub
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ' This is the only penalty picture that ends the game, so the label reaches 0 here
        ' whatever the click order was.
        Label1.Text = "Штрафные клики: 0"
        Timer1.Stop()
        MsgBox("Закончились штрафные клики!", MsgBoxStyle.Critical, " ")
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding the button keeps the timer from being started again while it is already running.
        Button1.Hide()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Label2's text is converted to a number implicitly, so it must hold a numeric value. For
        ' example, "5" becomes "4" on the next tick, and the game ends on the tick after it
        ' reaches "0".
        If (Label2.Text > 0) Then
            Label2.Text = Label2.Text - 1
        Else
            Timer1.Stop()
            MsgBox("Закончилось время!", MsgBoxStyle.Critical, " ")
            End
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pausing leaves Label2 unchanged, so pressing Button1 again resumes the countdown from
        ' the same value.
        Timer1.Stop()
        Button1.Show()
    End Sub

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form also closes the default instances of Form1 and Form2.
        Form1.Close()
        Form2.Close()
    End Sub


End Class
