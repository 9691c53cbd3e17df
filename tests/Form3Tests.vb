''' <summary>
''' Drives Form3 as the program makes it, through My.Forms, with the clicks and ticks a user's
''' actions raise on its controls. The endings (MsgBox then End) stop the process; only the eighth
''' miss is looked into, from inside its box.
''' </summary>
Public Class Form3Tests

    Private form As Игра.Form3

    ' Control.OnClick and Timer.OnTick are protected: raise them as the control itself does.
    Private Shared Sub Raise(target As Object, name As String)
        target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <SetUp>
    Public Sub Open()
        form = Global.Игра.My.MyProject.Forms.Form3
        form.Show()
    End Sub

    <TearDown>
    Public Sub Shut()
        form.Close()
    End Sub

    <Test>
    Public Sub StartHidesAndCountsDownAndPauseStops()
        form.Button1.PerformClick()
        Assert.That(form.Button1.Visible, [Is].False)
        Assert.That(form.Timer1.Enabled, [Is].True)
        form.Button2.PerformClick()
        Assert.That(form.Timer1.Enabled, [Is].False)
        Assert.That(form.Button1.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub TickTakesOneSecondOff()
        Raise(form.Timer1, "OnTick")
        Assert.That(form.Label2.Text, [Is].EqualTo("159"))
    End Sub

    <Test>
    Public Sub FoundLettersLeaveTheListAndTheGameRuns()
        form.Button1.PerformClick()
        Dim letters As New Dictionary(Of PictureBox, String) From {
            {form.PictureBox5, "М"}, {form.PictureBox4, "Б"}, {form.PictureBox1, "Д"}, {form.PictureBox2, "Ю"}}
        For Each letter In letters
            Raise(letter.Key, "OnClick")
            Assert.That(form.ListBox1.Items, Has.No.Member(letter.Value))
            Assert.That(letter.Key.Visible, [Is].False)
        Next
        Assert.That(form.ListBox1.Items, [Is].EqualTo({"Нужно найти:", "Ж"}))
        Assert.That(form.Timer1.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub MissesStepThePenaltyDownThroughTheStack()
        form.Button1.PerformClick()
        For clicksLeft = 7 To 1 Step -1
            Raise(form.GetChildAtPoint(New Drawing.Point(300, 400), GetChildAtPointSkip.Invisible), "OnClick")
            Assert.That(form.Label1.Text, [Is].EqualTo("Штрафные клики: " & clicksLeft))
        Next
        ' The eighth miss opens a modal box and then ends the process: look at the countdown while
        ' the box is open, then abort out of it before End is reached and close the box.
        Dim countdownRuns As Boolean? = Nothing
        Dim look As New Timer With {.Interval = 100}
        AddHandler look.Tick, Sub()
                                  look.Stop()
                                  countdownRuns = form.Timer1.Enabled
                                  Threading.Thread.CurrentThread.Abort()
                              End Sub
        look.Start()
        Try
            Raise(form.GetChildAtPoint(New Drawing.Point(300, 400), GetChildAtPointSkip.Invisible), "OnClick")
        Catch ex As Threading.ThreadAbortException
            Threading.Thread.ResetAbort()
            Application.OpenForms(1).Close()
        End Try
        Assert.That(countdownRuns, [Is].False)
    End Sub

    <Test>
    Public Sub ClosingClosesTheEarlierLevels()
        Dim level1 = Global.Игра.My.MyProject.Forms.Form1
        Dim level2 = Global.Игра.My.MyProject.Forms.Form2
        level1.Show()
        level2.Show()
        form.Close()
        Assert.That(level1.IsDisposed And level2.IsDisposed, [Is].True)
    End Sub
End Class
