<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game through Form1 and Form2 as the program joins them: My.Application makes the main
''' form, and both forms are the default instances. Each test starts with new ones.
''' </summary>
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' Reflection flags that reach the protected and non-public instance members used below:
    ''' OnCreateMainForm, the MainForm property and each control's On... methods.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
    Private ReadOnly Game As Logo_quiz.Form1

    ''' <summary>
    ''' Each test class instance builds its main form the way the application start-up does, instead
    ''' of constructing Form1 directly, so the forms are joined as they are in the running program.
    ''' </summary>
    Public Sub New()
        Dim app As Object = Logo_quiz.My.MyProject.Application
        Invoke(app, "OnCreateMainForm")
        Game = app.GetType().GetProperty("MainForm", Hidden).GetValue(app)
    End Sub

    ''' <summary>
    ''' Assigning Nothing to a My.Forms default instance disposes that form, so the next access,
    ''' made by the next test's constructor or by Dialog, creates a fresh one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Logo_quiz.My.MyProject.Forms.Form1 = Nothing
        Logo_quiz.My.MyProject.Forms.Form2 = Nothing
    End Sub

    ''' <summary>
    ''' Read again on each use rather than cached, so it always names the current default Form2,
    ''' even after Dispose has replaced it.
    ''' </summary>
    Private ReadOnly Property Dialog As Logo_quiz.Form2
        Get
            Return Logo_quiz.My.MyProject.Forms.Form2
        End Get
    End Property

    ''' <summary>Calls a protected method: OnCreateMainForm, or a control's On... as a click, key or tick would.</summary>
    Private Shared Sub Invoke(target As Object, method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, Hidden).Invoke(target, args)
    End Sub

    Private Shared Function ShowsCheckmark(box As PictureBox) As Boolean
        ' Only the top-left pixel is compared with the Checkmark resource, so a box counts as
        ' checked by that corner colour alone.
        Return CType(box.Image, Bitmap).GetPixel(0, 0) = Logo_quiz.My.Resources.Checkmark.GetPixel(0, 0)
    End Function

    ''' <summary>
    ''' Clicks a box. If that opens the answer dialog, runs play inside it, then closes the dialog if
    ''' it is still open. Returns whether the dialog opened.
    ''' </summary>
    Private Function ClickBox(box As PictureBox, Optional play As Action = Nothing) As Boolean
        Dim opened As Boolean = False
        Dim failure As Exception = Nothing
        ' VisibleChanged also fires when the dialog hides, so the Visible test skips that case,
        ' and the opened flag keeps play to a single run per click.
        Dim shown As EventHandler =
            Sub()
                If Not Dialog.Visible OrElse opened Then Return
                opened = True
                ' play is queued with BeginInvoke instead of run inside the handler, so it runs
                ' from the message loop after the dialog has finished appearing; OnClick below
                ' returns only after this closes the dialog.
                Dialog.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            If play IsNot Nothing Then play()
                        Catch ex As Exception
                            ' A failed assertion inside play is kept and rethrown after OnClick
                            ' returns, rather than escaping through the form's message loop.
                            failure = ex
                        End Try
                        If Dialog.Visible Then Dialog.Close()
                    End Sub))
            End Sub
        ' The handler is attached only for this one click, so later visibility changes leave
        ' opened untouched.
        AddHandler Dialog.VisibleChanged, shown
        Invoke(box, "OnClick", EventArgs.Empty)
        RemoveHandler Dialog.VisibleChanged, shown
        If failure IsNot Nothing Then Throw failure
        Return opened
    End Function

    <Fact>
    Public Sub StartShowsPageOneDrawnByRefreshlogo()
        Assert.Same(Logo_quiz.My.MyProject.Forms.Form1, Game)
        Dim designed As Image = Game.PictureBox1.Image
        Game.Show()
        ' Show runs the form's loading, which replaces the designer's image with a drawn page.
        Assert.NotSame(designed, Game.PictureBox1.Image)
        Assert.Equal({"Logo Quiz", "0", "300"}, {Game.Text, Game.PointLBL.Text, Game.Label7.Text})
    End Sub

    <Fact>
    Public Sub NextPageCyclesThePagesAndShowsAnsweredLogos()
        Game.Show()
        ' Page 2 begins at logo 16: PictureBox1 shows logo 16, and PictureBox2 shows logo 17,
        ' which is unanswered.
        Game.Answered(16) = True
        Game.Button1.PerformClick()
        Assert.Equal(2, Game.page)
        Assert.True(ShowsCheckmark(Game.PictureBox1))
        Assert.False(ShowsCheckmark(Game.PictureBox2))
        Game.Button1.PerformClick()
        Assert.False(ShowsCheckmark(Game.PictureBox1))
        ' The third click wraps from page 3 back to page 1, so there are three pages.
        Game.Button1.PerformClick()
        Assert.Equal(1, Game.page)
    End Sub

    <Fact>
    Public Sub ClickingABoxOpensTheDialogOnlyForAnUnansweredLogo()
        Game.Show()
        Game.Button1.PerformClick()
        Assert.True(ClickBox(Game.PictureBox3))
        ' Box 3 on page 2 maps to 15 + 3 = 18.
        Assert.Equal(18, Game.index)
        Game.Answered(18) = True
        Assert.False(ClickBox(Game.PictureBox3))
    End Sub

    <Fact>
    Public Sub RightAnswerIgnoresCaseScoresAndClosesTheDialog()
        Game.Show()
        Dim stillOpen As Boolean = True
        ClickBox(Game.PictureBox1,
                 Sub()
                     ' Mixed case is used to check that the comparison ignores case.
                     Dialog.AnswerTB.Text = "aUDI"
                     Dialog.Submit.PerformClick()
                     stillOpen = Dialog.Visible
                 End Sub)
        Assert.False(stillOpen)
        Assert.True(Game.Answered(1))
        Assert.True(ShowsCheckmark(Game.PictureBox1))
        ' A right answer from 0 points scores 2.
        Assert.Equal("2", Game.PointLBL.Text)
    End Sub

    <Fact>
    Public Sub WrongAnswerOnEnterAndHintAtZeroPointsStayAtZero()
        Game.Show()
        Dim afterWrong As String = Nothing, afterHint As String = Nothing
        Dim redX, stillOpen As Boolean
        ClickBox(Game.PictureBox1,
                 Sub()
                     Dialog.AnswerTB.Text = "Audio"
                     Invoke(Dialog.AnswerTB, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                     ' These values are read inside play because a wrong answer leaves the dialog
                     ' open.
                     afterWrong = Game.Points & " " & Game.PointLBL.Text
                     redX = Dialog.RedX.Visible
                     stillOpen = Dialog.Visible
                     ' At 0 points the hint costs nothing, and Points does not go below zero.
                     Dialog.HintBtn.PerformClick()
                     afterHint = Game.Points & " " & Game.PointLBL.Text
                 End Sub)
        Assert.Equal("0 0", afterWrong)
        Assert.Equal("0 0", afterHint)
        Assert.True(redX)
        Assert.True(stillOpen)
        Assert.False(Game.Answered(1))
    End Sub

    <Fact>
    Public Sub HintShowsTheLogosHintForAPoint()
        Game.Show()
        Game.Points = 3
        Dim hint As String = Nothing
        ClickBox(Game.PictureBox2,
                 Sub()
                     Dialog.HintBtn.PerformClick()
                     hint = Dialog.Label2.Text
                 End Sub)
        ' PictureBox2 on page 1 is logo 2; from 3 points the hint costs one, leaving 2.
        Assert.Equal(Game.Hints(2), hint)
        Assert.Equal("2", Game.PointLBL.Text)
    End Sub

    <Fact>
    Public Sub TimerTakesASecondFromTimeLeft()
        Game.Show()
        ' The tick is raised directly instead of waiting a real second.
        Invoke(Game.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("299", Game.Label7.Text)
    End Sub

    <Fact>
    Public Sub GameGoesOnWhileTheLastLogoIsUnanswered()
        Game.Show()
        ' Logos 1 to 44 are answered, leaving the 45th (three pages of 15) open, so the game does
        ' not end and refreshlogo still draws page 1 with its checkmarks.
        For i As Integer = 1 To 44
            Game.Answered(i) = True
        Next
        Game.refreshlogo()
        Assert.True(ShowsCheckmark(Game.PictureBox15))
    End Sub
End Class
