''' <summary>The rules that RUN applies in one round, with settings typed into Form2.</summary>
Public Class RunRuleTests
    Inherits FormTest

    ''' <summary>
    ''' These are the move chances typed into the settings window that Run reads. As these tests
    ''' show, 0 keeps an unhappy agent in place and 100 lets it move.
    ''' </summary>
    Private Sub MoveChances(red As String, blue As String, green As String)
        Settings().TxtRedMoveSet.Text = red
        Settings().TxtBlueMoveSet.Text = blue
        Settings().TxtGreenMoveSet.Text = green
    End Sub

    Private Sub AssertColour(colour As Color, ParamArray names() As String)
        For Each name In names
            Assert.Equal(colour, Cell(f, name).BackColor)
        Next
    End Sub

    <Fact>
    Public Sub RedsWithThreeRedNeighboursStay()
        ' In a 2×2 block each red sees the other three, which meets the default threshold of 3.
        Place(f, f.RedRadio, "G7", "G8", "H7", "H8")
        Run(f, 1)
        AssertColour(Color.Red, "G7", "G8", "H7", "H8")
    End Sub

    <Fact>
    Public Sub ALoneRedMovesByItsMoveChance()
        MoveChances("0", "50", "50")
        Place(f, f.RedRadio, "P16")
        Run(f, 1)
        AssertColour(Color.Red, "P16")

        ' P16 is scanned last, so the red that leaves it is not looked at again in that round.
        MoveChances("100", "50", "50")
        ' With a chance of 100 the red leaves P16, and there is still exactly one red.
        Run(f, 1)
        AssertColour(Color.White, "P16")
        Assert.Equal(1, Count(f, Color.Red))
    End Sub

    <Theory>
    <InlineData("Blue", "Red", "0", "100", "100")>
    <InlineData("Green", "Blue", "100", "0", "100")>
    Public Sub AgentBesideThreeOfTheColourItSeeksStays(agent As String, sought As String, red As String, blue As String, green As String)
        ' The agent's own move chance is 100, so it stays only because of the three sought-colour
        ' cells G7, H7 and I7 above it.
        MoveChances(red, blue, green)
        Place(f, CType(f.Controls(sought & "Radio"), RadioButton), "G7", "H7", "I7")
        Place(f, CType(f.Controls(agent & "Radio"), RadioButton), "H8")
        Run(f, 1)
        AssertColour(Color.FromName(agent), "H8")
    End Sub

    <Fact>
    Public Sub UnhappyAgentWithNoVacantCellInReachStays()
        ' The reds have chance 0 and hold still around H8, so the green, at 100, finds every cell
        ' beside it taken.
        MoveChances("0", "100", "100")
        Place(f, f.RedRadio, "G7", "H7", "I7", "G8", "I8", "G9", "H9", "I9")
        Place(f, f.GreenRadio, "H8")
        Run(f, 1)
        AssertColour(Color.Green, "H8")
        Assert.Equal(8, Count(f, Color.Red))

        MoveChances("100", "100", "100")
        ' Blue on all 256 cells overwrites the earlier agents; after red goes on H8, no cell is
        ' vacant anywhere.
        Place(f, f.BlueRadio, (From letter In Letters From row In Enumerable.Range(1, 16) Select letter & row).ToArray())
        Place(f, f.RedRadio, "H8")
        Run(f, 1)
        AssertColour(Color.Red, "H8")
        Assert.Equal(255, Count(f, Color.Blue))
    End Sub

    <Fact>
    Public Sub UnhappyGreenAndBlueMoveToTheOnlyVacantCellInReach()
        ' P16 is scanned last, so the agent that leaves it is not looked at again in that round.
        MoveChances("0", "100", "100")
        ' The reds have chance 0 and stay. Of P16's three neighbours, O15 and P15 are red, which
        ' leaves O16.
        Place(f, f.RedRadio, "O15", "P15")
        Place(f, f.GreenRadio, "P16")
        Run(f, 1)
        AssertColour(Color.Green, "O16")

        f.Clearbutton.PerformClick()
        MoveChances("0", "100", "0")
        ' Seven greens, held by chance 0, fill the block N14 to P16 except N14 and P16, and N14 is
        ' where the blue ends up.
        Place(f, f.GreenRadio, "N15", "N16", "O14", "O15", "O16", "P14", "P15")
        Place(f, f.BlueRadio, "P16")
        Run(f, 1)
        AssertColour(Color.Blue, "N14")
    End Sub

End Class
