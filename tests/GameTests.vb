<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with a fresh,
    ''' shown form, and Dispose releases it afterwards.
    ''' </summary>
    Private ReadOnly Game As New DragAndDrop.Form1()

    Public Sub New()
        Game.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Game.Dispose()
    End Sub

    ' Clicks a cell as the mouse would: PictureBox has no PerformClick.
    Private Sub ClickCell(number As Integer)
        ' Invokes the protected Control.OnClick through reflection, which raises the cell's Click
        ' handlers just as a real click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Cell(number), {EventArgs.Empty})
        Settle()
    End Sub

    Private Function Cell(number As Integer) As PictureBox
        ' Cells are found by control name, so number must be 1 to 9 to match PictureBox1 through
        ' PictureBox9.
        Return CType(Game.Controls("PictureBox" & number), PictureBox)
    End Function

    Private Sub Mark(player As Button, ParamArray cells() As Integer)
        Press(player)
        For Each number In cells
            ClickCell(number)
        Next
    End Sub

    Private Sub Press(item As Object)
        ' Late binding on Object lets both buttons and menu items be pressed through their
        ' PerformClick.
        item.PerformClick()
        Settle()
    End Sub

    ' Runs the message loop as the program does between two clicks, until the cells have loaded
    ' their pictures: Mono's PictureBox refuses a new ImageLocation while one still loads.
    Private Sub Settle()
        ' The five-second deadline stops a picture that never loads from hanging the test; the
        ' loop body always runs at least once, so pending messages are handled even when nothing
        ' is loading.
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop While Enumerable.Range(1, 9).Any(Function(n) Cell(n).Image Is Cell(n).InitialImage) AndAlso DateTime.Now < deadline
    End Sub

    Private Function Board() As String
        ' Joins the nine picture paths in cell order 1 to 9, so a board compares as one string.
        Return String.Join(",", Enumerable.Range(1, 9).Select(Function(n) Cell(n).ImageLocation))
    End Function

    <Fact>
    Public Sub StartOpensTheGameWindow()
        Dim title As String = Nothing
        Dim closeMainForm As EventHandler =
            Sub(sender, e)
                ' Game is already open, so the newest open form is taken to be the one the entry
                ' point showed.
                Dim main = Application.OpenForms(Application.OpenForms.Count - 1)
                If main Is Game Then Return
                title = main.GetType().FullName & " " & main.Text
                main.Close()
            End Sub
        ' Idle fires once the entry point's message loop is running, which is when its form can be
        ' read and closed.
        AddHandler Application.Idle, closeMainForm
        Try
            ' Blocks until the closed form ends the message loop; the Finally removes the handler
            ' so it cannot act in later tests.
            GetType(DragAndDrop.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            RemoveHandler Application.Idle, closeMainForm
        End Try
        Assert.Equal("DragAndDrop.Form1 Circle & Hash", title)
    End Sub

    <Fact>
    Public Sub InfoWindowsRunsTheVersionProgramAndTheGameGoesOn()
        Press(Game.InfoWindowsToolStripMenuItem)
        Assert.False(Game.IsDisposed)
    End Sub

    <Fact>
    Public Sub CellShowsThePictureOfThePlayerWhoseTurnItIs()
        ClickCell(5)
        ' With no player chosen, a click sets the same picture that an empty cell shows.
        Assert.Equal("Fota3.jpg", Game.PictureBox5.ImageLocation)
        Mark(Game.Button2, 5)
        Assert.Equal("Fota1.jpg", Game.PictureBox5.ImageLocation)
        ' A width of 120 shows the picture has actually loaded, not only its path.
        Assert.Equal(120, Game.PictureBox5.Image.Width)
    End Sub

    <Fact>
    Public Sub Player1TakesTheTurnAndReportsALineOfPlayer2()
        Press(Game.Button1)
        Assert.Equal("Spieler 1 :", Game.Label3.Text)
        Mark(Game.Button2, 1, 4, 7)
        Press(Game.Button1)
        Assert.Equal("Gut Spieler 2 hat Gewonnen", Game.Label3.Text)
    End Sub

    <Fact>
    Public Sub Player2TakesTheTurnAndReportsALineOfPlayer1()
        Press(Game.Button2)
        Assert.Equal("Spieler 2 :", Game.Label3.Text)
        Mark(Game.Button1, 3, 5, 7)
        Press(Game.Button2)
        Assert.Equal("Gut Spieler 1 hat Gewonnen", Game.Label3.Text)
    End Sub

    <Fact>
    Public Sub ComputerRunsOneScriptedStepAPress()
        ' Each expected board is written with e for an empty cell and c for a computer mark; the
        ' first press is expected to leave all nine cells empty, clearing the player's mark in
        ' cell 2.
        Dim empty = "Fota3.jpg", computer = "Fota4.jpg"
        Mark(Game.Button1, 2)
        ' Ten presses mark cells 5, 1, 9, clear the board, mark 9, 3, 6, clear it again, and then
        ' mark 5 once more.
        Dim expected = {
            "e,e,e,e,e,e,e,e,e", "e,e,e,e,c,e,e,e,e", "c,e,e,e,c,e,e,e,e", "c,e,e,e,c,e,e,e,c",
            "e,e,e,e,e,e,e,e,e", "e,e,e,e,e,e,e,e,c", "e,e,c,e,e,e,e,e,c", "e,e,c,e,e,c,e,e,c",
            "e,e,e,e,e,e,e,e,e", "e,e,e,e,c,e,e,e,e"}
        For Each expectedBoard In expected
            Press(Game.Button3)
            Assert.Equal(expectedBoard.Replace("e", empty).Replace("c", computer), Board())
        Next
    End Sub

    <Fact>
    Public Sub NewGameClearsTheBoardAndRestartsTheComputer()
        Mark(Game.Button1, 1, 9)
        Press(Game.Button3)
        Press(Game.Button3)
        Press(Game.GamesToolStripMenuItem)
        Assert.Equal(String.Join(",", Enumerable.Repeat("Fota3.jpg", 9)), Board())
        Assert.Equal("Neu Spiel  ", Game.Label3.Text)
        Press(Game.Button3)
        Assert.Equal("Neu Computer Spiel Drucken Computer", Game.Label3.Text)
    End Sub

    <Fact>
    Public Sub ComputerLineOutranksThePlayersLine()
        ' Both the computer and player 2 hold a full row here, and the computer's win is the one
        ' reported.
        Mark(Game.Button3, 7, 8, 9)
        Mark(Game.Button2, 1, 2, 3)
        Press(Game.Button1)
        Assert.Equal("Gut Computer Spieler hat Gewonnen", Game.Label3.Text)
    End Sub

    <Fact>
    Public Sub MarksWithoutALineReportNoWinner()
        ' Cells 1, 2, 4, 6 and 8 contain no complete row, column or diagonal.
        Mark(Game.Button1, 1, 2, 4, 6, 8)
        Press(Game.Button2)
        Assert.Equal("Spieler 2 :", Game.Label3.Text)
    End Sub

    <Fact>
    Public Sub APlayersOwnLineIsNotReportedOnTheirTurn()
        Mark(Game.Button1, 1, 4, 7)
        Press(Game.Button1)
        Assert.Equal("Spieler 1 :", Game.Label3.Text)
    End Sub
End Class
