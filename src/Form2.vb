' Quiz answer dialog that compares the typed text with Form1's answer at Form1.index, then adjusts
' Form1.Points and calls Form1.refreshlogo after each score change. Form1.index must point at the
' current question before this form opens.
Option Strict On
Option Explicit On
Option Infer Off

Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = New Point(100, 100)
        AnswerTB.Text = ""
        KeyPreview = True
        RedX.Visible = False
        AnswerTB.Focus()
    End Sub

    Private Sub Submit_Click() Handles Submit.Click
        Label2.Text = ""
        ' The check ignores case, so "Paris" matches "paris". A match adds 2 points and closes the
        ' form, and a miss subtracts 1 and keeps it open.
        If LCase(AnswerTB.Text) = LCase(Form1.Answers(Form1.index)) Then
            Form1.Points += 2
            Form1.Answered(Form1.index) = True
            Form1.refreshlogo()
            AnswerTB.Text = ""
            Label2.Text = ""
            Form1.refreshlogo()
            RedX.Visible = False
            AnswerTB.Focus()
            Me.Close()
        Else
            Form1.Points -= 1
            RedX.Visible = True
            Form1.refreshlogo()
            AnswerTB.Focus()
        End If
    End Sub

    Private Sub HintBtn_Click(sender As Object, e As EventArgs) Handles HintBtn.Click
        Label2.Text = Form1.Hints(Form1.index)
        ' Each click costs a point, even if the hint is already showing.
        Form1.Points -= 1
        Form1.refreshlogo()
    End Sub

    Private Sub AnswerTB_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles AnswerTB.KeyDown
        ' Enter goes through the same scoring path as the Submit button.
        If e.KeyCode = Keys.Enter Then
            Submit_Click()
        End If
    End Sub
End Class
