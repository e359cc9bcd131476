Namespace DragAndDrop
Public Class Form1
    Dim owner1, owner2, owner3, owner4, owner5, owner6, owner7, owner8, owner9, computerStep As Double
    Dim Fotki(3) As String
    Dim pl As Double
    ''' <summary>
    ''' Fotki is indexed by the turn value pl: 0 is the empty cell picture, 1 is player 1, 2 is
    ''' player 2 and 3 is the computer. The array holds four slots, 0 to 3, because the VB bound is
    ''' inclusive. Win checks compare ImageLocation with these exact strings, so renaming a file
    ''' here changes every comparison.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Fotki(0) = "Fota3.jpg"
        Fotki(1) = "Fota2.jpg"
        Fotki(2) = "Fota1.jpg"
        Fotki(3) = "Fota4.jpg"
    End Sub
   
   
    Private Sub InfoWindowsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoWindowsToolStripMenuItem.Click
        Beep()
        ' Opens the Windows version dialog as a separate process. Shell returns without waiting
        ' for it to close.
        Shell("winver.exe", AppWinStyle.MinimizedFocus)

    End Sub
    ''' <summary>
    ''' The board is numbered by column: boxes 1-3 are the left column from top to bottom, 4-6 the
    ''' middle and 7-9 the right. So triples like 1,4,7 are screen rows and 1,2,3 are screen
    ''' columns.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        Beep()
        ' pl is a Double used as the index and is converted to an Integer. Until a player button
        ' has been pressed, pl is 0, so a click only redraws the empty picture.
        PictureBox1.ImageLocation = Fotki(pl)
        ' Stores the owner code (1, 2 or 3) for this cell in its own field.
        If pl = 1 Then owner1 = 1
        If pl = 2 Then owner1 = 2
        If pl = 3 Then owner1 = 3


    End Sub
    ''' <summary>
    ''' Pressing Spieler 1 hands the turn to player 1, then checks only the other marks, player 2
    ''' (Fotki(2)) and the computer (Fotki(3)). Player 1's lines are checked in Button2_Click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        pl = 1
        Label3.Text = "Spieler 1 :"
        Beep()
        ' Each If stands alone, so a later match overwrites an earlier message. If both checked
        ' marks have a line, the computer message is shown.
        If PictureBox1.ImageLocation = Fotki(2) And PictureBox4.ImageLocation = Fotki(2) And PictureBox7.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox2.ImageLocation = Fotki(2) And PictureBox5.ImageLocation = Fotki(2) And PictureBox8.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(2) And PictureBox6.ImageLocation = Fotki(2) And PictureBox9.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(2) And PictureBox2.ImageLocation = Fotki(2) And PictureBox3.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox4.ImageLocation = Fotki(2) And PictureBox5.ImageLocation = Fotki(2) And PictureBox6.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox7.ImageLocation = Fotki(2) And PictureBox8.ImageLocation = Fotki(2) And PictureBox9.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(2) And PictureBox5.ImageLocation = Fotki(2) And PictureBox9.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(2) And PictureBox5.ImageLocation = Fotki(2) And PictureBox7.ImageLocation = Fotki(2) Then
            Label3.Text = "Gut Spieler 2 hat Gewonnen"
        End If

        If PictureBox1.ImageLocation = Fotki(3) And PictureBox4.ImageLocation = Fotki(3) And PictureBox7.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox2.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox8.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(3) And PictureBox6.ImageLocation = Fotki(3) And PictureBox9.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(3) And PictureBox2.ImageLocation = Fotki(3) And PictureBox3.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox4.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox6.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox7.ImageLocation = Fotki(3) And PictureBox8.ImageLocation = Fotki(3) And PictureBox9.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox9.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox7.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
    End Sub
    ''' <summary>
    ''' This mirrors Button1_Click. It hands the turn to player 2 and checks lines of player 1
    ''' (Fotki(1)) and the computer (Fotki(3)).
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        pl = 2
        Label3.Text = "Spieler 2 :"
        Beep()
        ' The order of the eight lines differs from Button1_Click but covers the same set: three
        ' screen rows, three columns and two diagonals.
        If PictureBox1.ImageLocation = Fotki(1) And PictureBox2.ImageLocation = Fotki(1) And PictureBox3.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox4.ImageLocation = Fotki(1) And PictureBox5.ImageLocation = Fotki(1) And PictureBox6.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox7.ImageLocation = Fotki(1) And PictureBox8.ImageLocation = Fotki(1) And PictureBox9.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(1) And PictureBox4.ImageLocation = Fotki(1) And PictureBox7.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox2.ImageLocation = Fotki(1) And PictureBox5.ImageLocation = Fotki(1) And PictureBox8.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(1) And PictureBox6.ImageLocation = Fotki(1) And PictureBox9.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(1) And PictureBox5.ImageLocation = Fotki(1) And PictureBox9.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(1) And PictureBox5.ImageLocation = Fotki(1) And PictureBox7.ImageLocation = Fotki(1) Then
            Label3.Text = "Gut Spieler 1 hat Gewonnen"
        End If

        If PictureBox1.ImageLocation = Fotki(3) And PictureBox4.ImageLocation = Fotki(3) And PictureBox7.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox2.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox8.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(3) And PictureBox6.ImageLocation = Fotki(3) And PictureBox9.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(3) And PictureBox2.ImageLocation = Fotki(3) And PictureBox3.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox4.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox6.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox7.ImageLocation = Fotki(3) And PictureBox8.ImageLocation = Fotki(3) And PictureBox9.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox1.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox9.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If
        If PictureBox3.ImageLocation = Fotki(3) And PictureBox5.ImageLocation = Fotki(3) And PictureBox7.ImageLocation = Fotki(3) Then
            Label3.Text = "Gut Computer Spieler hat Gewonnen"
        End If

    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        
        Beep()
        PictureBox2.ImageLocation = Fotki(pl)
        If pl = 1 Then owner2 = 1
        If pl = 2 Then owner2 = 2
        If pl = 3 Then owner2 = 3

    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        
        Beep()
        PictureBox3.ImageLocation = Fotki(pl)
        If pl = 1 Then owner3 = 1
        If pl = 2 Then owner3 = 2
        If pl = 3 Then owner3 = 3

    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        
        Beep()
        PictureBox4.ImageLocation = Fotki(pl)
        If pl = 1 Then owner4 = 1
        If pl = 2 Then owner4 = 2
        If pl = 3 Then owner4 = 3

    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        
        Beep()
        PictureBox5.ImageLocation = Fotki(pl)
        If pl = 1 Then owner5 = 1
        If pl = 2 Then owner5 = 2
        If pl = 3 Then owner5 = 3

    End Sub
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        
        Beep()
        PictureBox6.ImageLocation = Fotki(pl)
        If pl = 1 Then owner6 = 1
        If pl = 2 Then owner6 = 2
        If pl = 3 Then owner6 = 3

    End Sub
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        
        Beep()
        PictureBox7.ImageLocation = Fotki(pl)
        If pl = 1 Then owner7 = 1
        If pl = 2 Then owner7 = 2
        If pl = 3 Then owner7 = 3

    End Sub
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        
        Beep()
        PictureBox8.ImageLocation = Fotki(pl)
        If pl = 1 Then owner8 = 1
        If pl = 2 Then owner8 = 2
        If pl = 3 Then owner8 = 3

    End Sub
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        
        Beep()
        PictureBox9.ImageLocation = Fotki(pl)
        If pl = 1 Then owner9 = 1
        If pl = 2 Then owner9 = 2
        If pl = 3 Then owner9 = 3

    End Sub
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
    ''' <summary>
    ''' Clears all nine cells and the owner codes, and sets computerStep to 0 so the next Computer
    ''' press starts the demonstration from its first step. pl is kept, so the next cell click still
    ''' places the last selected player's picture.
    ''' </summary>
    Private Sub GamesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GamesToolStripMenuItem.Click
        PictureBox1.ImageLocation = Fotki(0)
        PictureBox2.ImageLocation = Fotki(0)
        PictureBox3.ImageLocation = Fotki(0)
        PictureBox4.ImageLocation = Fotki(0)
        PictureBox5.ImageLocation = Fotki(0)
        PictureBox6.ImageLocation = Fotki(0)
        PictureBox7.ImageLocation = Fotki(0)
        PictureBox8.ImageLocation = Fotki(0)
        PictureBox9.ImageLocation = Fotki(0)
        Label3.Text = "Neu Spiel  "
        owner1 = 0
        owner2 = 0
        owner3 = 0
        owner4 = 0
        owner5 = 0
        owner6 = 0
        owner7 = 0
        owner8 = 0
        owner9 = 0
        computerStep = 0

    End Sub
    ''' <summary>
    ''' Each press shows one scripted step chosen by computerStep, then advances computerStep.
    ''' pl = 3 also makes later cell clicks place the computer picture.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        pl = 3
        Beep()

        ' Step 0 clears the board. Steps 1-3 fill boxes 5, 1 and 9, which is the 1-5-9 diagonal.
        ' Step 4 clears again, and steps 5-7 fill boxes 9, 3 and 6, which is the bottom row
        ' 3-6-9 on screen (the last box of each column).
        If computerStep = 0 Then
            PictureBox1.ImageLocation = Fotki(0)
            PictureBox2.ImageLocation = Fotki(0)
            PictureBox3.ImageLocation = Fotki(0)
            PictureBox4.ImageLocation = Fotki(0)
            PictureBox5.ImageLocation = Fotki(0)
            PictureBox6.ImageLocation = Fotki(0)
            PictureBox7.ImageLocation = Fotki(0)
            PictureBox8.ImageLocation = Fotki(0)
            PictureBox9.ImageLocation = Fotki(0)

            Label3.Text = "Neu Computer Spiel Drucken Computer"
        End If
        If computerStep = 1 Then
            PictureBox5.ImageLocation = Fotki(3)
            Label3.Text = "Erste Linie  Drucken Computer "
        End If
        If computerStep = 2 Then
            PictureBox1.ImageLocation = Fotki(3)
            Label3.Text = "Erste Linie Drucken Computer "

        End If

        If computerStep = 3 Then
            PictureBox9.ImageLocation = Fotki(3)
            Label3.Text = "Erste Linie Computer Hat Gweonnen Drucken Computer"
        End If

        If computerStep = 4 Then
            PictureBox1.ImageLocation = Fotki(0)
            PictureBox2.ImageLocation = Fotki(0)
            PictureBox3.ImageLocation = Fotki(0)
            PictureBox4.ImageLocation = Fotki(0)
            PictureBox5.ImageLocation = Fotki(0)
            PictureBox6.ImageLocation = Fotki(0)
            PictureBox7.ImageLocation = Fotki(0)
            PictureBox8.ImageLocation = Fotki(0)
            PictureBox9.ImageLocation = Fotki(0)
            Label3.Text = "Zweite Linie  Drucken Computer "
        End If
        If computerStep = 5 Then
            PictureBox9.ImageLocation = Fotki(3)
            Label3.Text = "Computer  Zweite Linie Drucken Computer "

        End If
        If computerStep = 6 Then
            PictureBox3.ImageLocation = Fotki(3)
            Label3.Text = "Computer  Zweite Linie  Drucken Computer"
        End If
        If computerStep = 7 Then
            PictureBox6.ImageLocation = Fotki(3)
            Label3.Text = "Computer  Hat Gewonnen Drucken Computer"
        End If

        ' Step 8 clears the board and sets computerStep to 0. The increment below then makes it 1,
        ' so the cycle continues at step 1 and does not repeat the step 0 clear until the menu
        ' resets computerStep.
        If computerStep = 8 Then
            PictureBox1.ImageLocation = Fotki(0)
            PictureBox2.ImageLocation = Fotki(0)
            PictureBox3.ImageLocation = Fotki(0)
            PictureBox4.ImageLocation = Fotki(0)
            PictureBox5.ImageLocation = Fotki(0)
            PictureBox6.ImageLocation = Fotki(0)
            PictureBox7.ImageLocation = Fotki(0)
            PictureBox8.ImageLocation = Fotki(0)
            PictureBox9.ImageLocation = Fotki(0)
            Label3.Text = "Jetz Drucken Sie Menu Hilfe -> Neu Spiel "
            computerStep = 0

        End If

        ' The increment runs after the branch for the current value, so one press runs exactly one
        ' step. For example, with computerStep = 3 the press shows box 9 and leaves it at 4.
        computerStep += 1

    End Sub

End Class

End Namespace
