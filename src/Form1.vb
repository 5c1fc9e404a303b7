''' <summary>
''' Runs a logo-guessing game on one form, where fifteen picture boxes show one of three pages of
''' logos. Clicking a box works out its question number from the box and the current page, stores it
''' in index, and opens Form2 as a modal dialog if that question is still open. The Answers and
''' Hints arrays, the Answered flags and Points are public fields keyed by question numbers 1 to 45,
''' and entry 0 of each array is unused. refreshlogo redraws the boxes and the score from that
''' shared state, and it ends the program once every question is answered. Timer1 counts down a
''' number kept in Label7 and ends the program when the count reaches zero.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The current page, from 1 to 3. The click formula, refreshlogo's Select Case and
    ''' Button1_Click's wrap all assume this range. A page of 4 would send clicks to indices past
    ''' the ends of the arrays, and refreshlogo has no branch for it.
    ''' </summary>
    Public page As Integer = 1
    ''' <summary>
    ''' Question number of the box clicked last, written just before Form2 opens. Nothing here
    ''' resets it, so it still holds the last clicked question after the dialog closes.
    ''' </summary>
    Public index As Integer
    ''' <summary>
    ''' Answer text by question number. Entry 0 is empty, so question n is Answers(n), in the same
    ''' order as the logos refreshlogo lays out. For example, n = 18 is the entry shown in
    ''' PictureBox3 on page 2.
    ''' </summary>
    Public Answers() As String = {"", "Audi", "Netflix", "Playstation", "Xbox", "Apple", "Twitter", "Bing", "Facebook", "Honda", "Nike", "Windows", "Firefox", "Youtube", "Ninjump", "Cougers", "Amazon", "Macys", "AT&T", "Chrome", "United Nations", "Halo 3", "Minecraft", "The Bear Creek School", "Mustang", "T-Mobile", "Skype", "Itunes", "Photoshop", "Walmart", "Mariners", "Target", "Taco Bell", "Pepsi", "Internet Explorer", "Angry Birds", "Temple Run", "Android", "Gameloft", "BMW", "Google", "Yahoo", "Starbucks", "Kindle", "Huskies", "Giants"}
    ''' <summary>
    ''' Hint text by question number. It follows the same order as Answers, and it also has 46
    ''' entries with an empty entry 0.
    ''' </summary>
    Public Hints() As String = {"", "This is a Car Dealer", "You can rent movies electonicly here", "To play this, you need a TV", "Made by Microsoft", "This company uses the letter I a lot", "This is another way of texting people", "This prodict is very competive with Google", "You can use this when you are 13", "Car company that begins with a H!", "Means win in latin", "You are using this right now", "People use this to look at the internet", "With this, people can post videos.", "You can play this on your Iphone", "This is a football team in WA", "You can buy everything here electronicly", "A shopping store that begins with an M", "This provides cell phone service", "With this, you can explore the web", "This is some nations united", "A great game made by bungie", "A great game made my mojaing", "This is a very great school to go to", "A car company that makes beutiful cars", "This company provides cell phone service", "You can call and look at the person you are calling", "This is made by apple", "This is a program to edit your photos", "You can buy cheap stuff here", "A baseball team", "Its mascot is a dog", "You can buy tacos here", "Just like Coke", "Explore the internet", "The best-selling game of the iphone", "Take the idol and run!", "A phone", "A company that makes first-person shooters for the iphone", "A car company", "A search engine", "A search engine", "This place sells coffee", "an eletronic reading device", "A football team", "A football team in NY"}
    ''' <summary>
    ''' An upper bound of 46 gives 47 flags, 0 to 46. Clicks can only produce 1 to 45, and
    ''' refreshlogo's completion scan reads only 1 to 45.
    ''' </summary>
    Public Answered(46) As Boolean 'true if they have already answered the question, false if they have not. the index is the same as the index. 
    ''' <summary>
    ''' refreshlogo raises a negative value to 0 before showing it, and both end-of-game messages
    ''' print this value against 90.
    ''' </summary>
    Public Points As Integer 'The number of points the player has.
    ''' <summary>
    ''' Maps this box to a question number with k + (page - 1) * 15, where k is the box number, so
    ''' box 1 gives 1, 16 or 31 for pages 1 to 3. Clicks on answered questions are ignored.
    ''' Otherwise ShowDialog blocks this handler until Form2 is closed.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        index = 1 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Moves to the next page and wraps back to the first, so 3 + 1 = 4 is reset to 1. The refresh
    ''' has to follow, because the boxes keep the previous page's images until refreshlogo assigns
    ''' new ones.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        page += 1 ' sets the variable page to the next page (example: if it's 1, then set it to 2)
        If page > 3 Then 'continues the cycle
            page = 1
        End If
        refreshlogo() 'Calls a function that refreshes all of the boxes.
    End Sub

    ''' <summary>
    ''' Draws page 1 and the score before the loop runs. At that point the flags already hold the
    ''' Boolean default False, so every logo is shown and refreshlogo's completion check does not
    ''' end the game on startup. The loop then clears all 47 slots again, including 0 and 46.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refreshlogo()  'Calls a function that refreshes all of the boxes.

        For i As Integer = 0 To 46  'loop to set every question as not answered yet.
            Answered(i) = False
        Next

    End Sub
    ''' <summary>
    ''' Rebuilds the visible state from the shared fields. It clamps and shows Points, picks the
    ''' fifteen box images for the current page, and then scans the flags to see if the game is
    ''' over. Within this form only this method repaints the boxes, so a change to Answered or
    ''' Points appears only after it runs again.
    ''' </summary>
    Public Sub refreshlogo()

        ' The floor is applied before the label is written, so the label never shows less than 0.
        ' Points is converted to text implicitly there.
        If Points < 0 Then
            Points = 0
        End If
        PointLBL.Text = Points 'displys the point total

        ' Each branch ties box k to flag k + (page - 1) * 15, the same formula the click handlers
        ' use, so the picture a player clicks and the flag the click checks always agree. An
        ' answered question shows the Checkmark resource instead of its logo. A page outside 1 to
        ' 3 matches no case and leaves every box as it was.
        Select Case page
            Case 1
                'displays the correct picture box with the correct properties. This code is repeated 15 times for each case. 
                If Answered(1) = True Then
                    PictureBox1.Image = My.Resources.Checkmark
                Else
                    PictureBox1.Image = My.Resources.audi
                End If
                If Answered(2) = True Then
                    PictureBox2.Image = My.Resources.Checkmark
                Else
                    PictureBox2.Image = My.Resources.NetFlix
                End If
                If Answered(3) = True Then
                    PictureBox3.Image = My.Resources.Checkmark
                Else
                    PictureBox3.Image = My.Resources.PlayStation
                End If
                If Answered(4) = True Then
                    PictureBox4.Image = My.Resources.Checkmark
                Else
                    PictureBox4.Image = My.Resources.xbox
                End If
                If Answered(5) = True Then
                    PictureBox5.Image = My.Resources.Checkmark
                Else
                    PictureBox5.Image = My.Resources.apple
                End If
                If Answered(6) = True Then
                    PictureBox6.Image = My.Resources.Checkmark
                Else
                    PictureBox6.Image = My.Resources.Twitter
                End If
                If Answered(7) = True Then
                    PictureBox7.Image = My.Resources.Checkmark
                Else
                    PictureBox7.Image = My.Resources.Bing
                End If
                If Answered(8) = True Then
                    PictureBox8.Image = My.Resources.Checkmark
                Else
                    PictureBox8.Image = My.Resources.FaceBook
                End If
                If Answered(9) = True Then
                    PictureBox9.Image = My.Resources.Checkmark
                Else
                    PictureBox9.Image = My.Resources.Honda
                End If
                If Answered(10) = True Then
                    PictureBox10.Image = My.Resources.Checkmark
                Else
                    PictureBox10.Image = My.Resources.nike
                End If
                If Answered(11) = True Then
                    PictureBox11.Image = My.Resources.Checkmark
                Else
                    PictureBox11.Image = My.Resources.Windows
                End If
                If Answered(12) = True Then
                    PictureBox12.Image = My.Resources.Checkmark
                Else
                    PictureBox12.Image = My.Resources.FireFox
                End If
                If Answered(13) = True Then
                    PictureBox13.Image = My.Resources.Checkmark
                Else
                    PictureBox13.Image = My.Resources.YouTube
                End If
                If Answered(14) = True Then
                    PictureBox14.Image = My.Resources.Checkmark
                Else
                    PictureBox14.Image = My.Resources.NinJump
                End If
                If Answered(15) = True Then
                    PictureBox15.Image = My.Resources.Checkmark
                Else
                    PictureBox15.Image = My.Resources.Cougars
                End If
            ' Page 2 covers flags 16 to 30, so PictureBox1 here is question 16 and PictureBox15 is
            ' question 30.
            Case 2
                If Answered(16) = True Then
                    PictureBox1.Image = My.Resources.Checkmark
                Else
                    PictureBox1.Image = My.Resources.Amazon
                End If
                If Answered(17) = True Then
                    PictureBox2.Image = My.Resources.Checkmark
                Else
                    PictureBox2.Image = My.Resources.Macys
                End If
                If Answered(18) = True Then
                    PictureBox3.Image = My.Resources.Checkmark
                Else
                    PictureBox3.Image = My.Resources.ATT
                End If
                If Answered(19) = True Then
                    PictureBox4.Image = My.Resources.Checkmark
                Else
                    PictureBox4.Image = My.Resources.Chrome
                End If
                If Answered(20) = True Then
                    PictureBox5.Image = My.Resources.Checkmark
                Else
                    PictureBox5.Image = My.Resources.UN
                End If
                If Answered(21) = True Then
                    PictureBox6.Image = My.Resources.Checkmark
                Else
                    PictureBox6.Image = My.Resources.Halo3
                End If
                If Answered(22) = True Then
                    PictureBox7.Image = My.Resources.Checkmark
                Else
                    PictureBox7.Image = My.Resources.Minecraft
                End If
                If Answered(23) = True Then
                    PictureBox8.Image = My.Resources.Checkmark
                Else
                    PictureBox8.Image = My.Resources.BearCreek
                End If
                If Answered(24) = True Then
                    PictureBox9.Image = My.Resources.Checkmark
                Else
                    PictureBox9.Image = My.Resources.Mustang
                End If
                If Answered(25) = True Then
                    PictureBox10.Image = My.Resources.Checkmark
                Else
                    PictureBox10.Image = My.Resources.TMobile
                End If
                If Answered(26) = True Then
                    PictureBox11.Image = My.Resources.Checkmark
                Else
                    PictureBox11.Image = My.Resources.Skype
                End If
                If Answered(27) = True Then
                    PictureBox12.Image = My.Resources.Checkmark
                Else
                    PictureBox12.Image = My.Resources.iTunes
                End If
                If Answered(28) = True Then
                    PictureBox13.Image = My.Resources.Checkmark
                Else
                    PictureBox13.Image = My.Resources.PhotoShop
                End If
                If Answered(29) = True Then
                    PictureBox14.Image = My.Resources.Checkmark
                Else
                    PictureBox14.Image = My.Resources.WalMart
                End If
                If Answered(30) = True Then
                    PictureBox15.Image = My.Resources.Checkmark
                Else
                    PictureBox15.Image = My.Resources.mariners
                End If
            ' Page 3 covers flags 31 to 45, which ends at the last question that has an answer and
            ' a hint.
            Case 3
                If Answered(31) = True Then
                    PictureBox1.Image = My.Resources.Checkmark
                Else
                    PictureBox1.Image = My.Resources.Target
                End If
                If Answered(32) = True Then
                    PictureBox2.Image = My.Resources.Checkmark
                Else
                    PictureBox2.Image = My.Resources.TacoBell
                End If
                If Answered(33) = True Then
                    PictureBox3.Image = My.Resources.Checkmark
                Else
                    PictureBox3.Image = My.Resources.Pepsi
                End If
                If Answered(34) = True Then
                    PictureBox4.Image = My.Resources.Checkmark
                Else
                    PictureBox4.Image = My.Resources.IE
                End If
                If Answered(35) = True Then
                    PictureBox5.Image = My.Resources.Checkmark
                Else
                    PictureBox5.Image = My.Resources.AngryBirds
                End If
                If Answered(36) = True Then
                    PictureBox6.Image = My.Resources.Checkmark
                Else
                    PictureBox6.Image = My.Resources.TempleRun
                End If
                If Answered(37) = True Then
                    PictureBox7.Image = My.Resources.Checkmark
                Else
                    PictureBox7.Image = My.Resources.Android
                End If
                If Answered(38) = True Then
                    PictureBox8.Image = My.Resources.Checkmark
                Else
                    PictureBox8.Image = My.Resources.GameLoft
                End If
                If Answered(39) = True Then
                    PictureBox9.Image = My.Resources.Checkmark
                Else
                    PictureBox9.Image = My.Resources.BMW
                End If
                If Answered(40) = True Then
                    PictureBox10.Image = My.Resources.Checkmark
                Else
                    PictureBox10.Image = My.Resources.Google
                End If
                If Answered(41) = True Then
                    PictureBox11.Image = My.Resources.Checkmark
                Else
                    PictureBox11.Image = My.Resources.Yahoo
                End If
                If Answered(42) = True Then
                    PictureBox12.Image = My.Resources.Checkmark
                Else
                    PictureBox12.Image = My.Resources.Starbucks
                End If
                If Answered(43) = True Then
                    PictureBox13.Image = My.Resources.Checkmark
                Else
                    PictureBox13.Image = My.Resources.Kindle
                End If
                If Answered(44) = True Then
                    PictureBox14.Image = My.Resources.Checkmark
                Else
                    PictureBox14.Image = My.Resources.Huskys
                End If
                If Answered(45) = True Then
                    PictureBox15.Image = My.Resources.Checkmark
                Else
                    PictureBox15.Image = My.Resources.NYGiants
                End If
        End Select
        ' Starts as True and is cleared by any unanswered flag from 1 to 45. Flags 0 and 46 are
        ' never checked, so they can never keep the game from ending.
        Dim allanswered As Boolean = True 'if all the questions have been answered then this is true
        For i As Integer = 1 To 45
            If Answered(i) = False Then 'if the player hasn't answered a question, allanswered is false
                allanswered = False
            End If
        Next
        If allanswered = True Then 'if they have answered it, then the will display a msgbox telling them how many points they earned, and then close the program.
            ' End stops the process as soon as the message box is dismissed. Nothing after this
            ' point in refreshlogo or in its caller runs, and no further events are handled.
            MsgBox("Congratulations! You scored " & Points & " out of 90 points.")
            End
        End If
    End Sub
    'This code is like the code above but for different logos.
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Box 2 gives question 2, 17 or 32, depending on the page.
        index = 2 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Runs for PictureBox3, as set by the Handles clause.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Box 3 on page 2 gives 3 + 15 = 18, the same entry refreshlogo draws into PictureBox3 for
        ' that page.
        index = 3 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Box 4 gives question 4, 19 or 34, which matches flags 4, 19 and 34 in refreshlogo.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        index = 4 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        index = 5 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Box 6 gives question 6, 21 or 36.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        index = 6 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        index = 7 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        index = 8 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        index = 9 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Box 10 gives question 10, 25 or 40.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        index = 10 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        index = 11 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        index = 12 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        index = 13 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        index = 14 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Box 15 on page 3 gives 15 + 30 = 45, the highest index any click can produce, so the
    ''' Answered lookup stays within bounds while page is 1 to 3.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        index = 15 + ((page - 1) * 15)
        If Answered(index) = False Then
            Form2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Label7's text is both the display and the only store of the remaining count. Each tick
    ''' converts it implicitly to Integer, and the decrement is written back as text.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim time As Integer = Label7.Text 'sets the time to the number inside the label on the form

        ' This comparison also converts the label text implicitly. Once the label reads 0 or less,
        ' later ticks change nothing.
        If Label7.Text > 0 Then 'only if the time is more than zero then the timer will decrease.
            Label7.Text = time - 1
            ' For example, a label reading 1 becomes 0 on this tick, so the score message appears
            ' and End stops the program. A label reading 2 only becomes 1.
            If Label7.Text = 0 Then 'after the time is 0, then a msgbox shows up saying how many points tehy got, and ends the program.
                MsgBox("Game Over. You scored " & Points & " out of 90 points.")
                End
            End If
        End If

    End Sub
End Class
