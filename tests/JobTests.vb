''' <summary>One test a job, each through Form1 as the program joins it.</summary>
Public Class JobTests
    Inherits FormTest

    ''' <summary>
    ''' A fresh temp file name for each test instance, so file tests never share one; each test that
    ''' writes it also deletes it.
    ''' </summary>
    Private ReadOnly path As String = IO.Path.Combine(IO.Path.GetTempPath(), "summitsim-" & Guid.NewGuid().ToString("N") & ".txt")

    Private Sub Save()
        f.SaveFileDialog1.FileName = path
        ' The answers are chosen before the click: if the file already exists, a second window
        ' follows the save dialog and is answered OK; otherwise pressing Save is the only answer.
        Answering(Sub() f.SaveMenu.PerformClick(), If(File.Exists(path), {"Save", "OK"}, {"Save"}))
    End Sub

    Private Sub Load()
        f.OpenFileDialog1.FileName = path
        Answering(Sub() f.LoadMenu.PerformClick(), "Open")
    End Sub

    <Fact>
    Public Sub StartMakesForm1TheMainWindow()
        Dim app As New Global.Summit_Sim.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, hence NonPublic reflection; the
        ' application is never run, so no message loop starts.
        GetType(Global.Summit_Sim.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.IsType(Of Global.Summit_Sim.Form1)(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Fact>
    Public Sub EachRadioGivesTheClickedCellItsColour()
        ' Each pass paints the opposite corners A1 and P16, so the loop ends with both green.
        For Each pair In {Tuple.Create(f.RedRadio, Color.Red), Tuple.Create(f.BlueRadio, Color.Blue), Tuple.Create(f.GreenRadio, Color.Green)}
            Place(f, pair.Item1, "A1", "P16")
            Assert.Equal(pair.Item2, Cell(f, "A1").BackColor)
            Assert.Equal(pair.Item2, Cell(f, "P16").BackColor)
        Next
        ' Vacant paints white, and only the clicked cell changes: A1 keeps the green of the last
        ' pass.
        Place(f, f.VacantRadio, "P16")
        Assert.Equal(Color.White, Cell(f, "P16").BackColor)
        Assert.Equal(Color.Green, Cell(f, "A1").BackColor)
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryCellAndTheCounter()
        Place(f, f.RedRadio, "A1", "C7", "P16")
        Place(f, f.GreenRadio, "H8")
        Run(f, 2)
        f.Clearbutton.PerformClick()
        ' 16 columns A to P by 16 rows make 256 cells; the two earlier rounds made the counter
        ' non-zero first.
        Assert.Equal(256, Count(f, Color.White))
        For Each letter In Letters
            For row = 1 To 16
                Assert.Equal("", Cell(f, letter & row).Text)
            Next
        Next
        Assert.Equal("0", f.IterationText.Text)
    End Sub

    <Fact>
    Public Sub RunAddsItsRoundsToTheCounterAndKeepsEveryAgent()
        Place(f, f.RedRadio, "A1", "B2", "J9", "P16")
        Place(f, f.BlueRadio, "D4", "E4", "F12")
        Place(f, f.GreenRadio, "H8", "M3")
        ' Nine agents: 4 red, 3 blue, 2 green. The counter adds each run's rounds, 3 then 2 giving
        ' 5, and rounds move agents without adding or removing any, so 256 - 9 = 247 cells stay
        ' white.
        Run(f, 3)
        Assert.Equal("3", f.IterationText.Text)
        Run(f, 2)
        Assert.Equal("5", f.IterationText.Text)
        Assert.Equal(0, f.PBCount.Value)
        Assert.Equal(4, Count(f, Color.Red))
        Assert.Equal(3, Count(f, Color.Blue))
        Assert.Equal(2, Count(f, Color.Green))
        Assert.Equal(247, Count(f, Color.White))
    End Sub

    <Fact>
    Public Sub StopStopsTheTimerThatRunStarts()
        Run(f, 1)
        ' Run's click leaves Timer1 enabled, and Stop disables it.
        Assert.True(f.Timer1.Enabled)
        f.StopButton.PerformClick()
        Assert.False(f.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub RulesAndAboutShowTheirMessageBoxes()
        Dim rules = Answering(Sub() f.RulesToolStripMenuItem.PerformClick(), "OK")
        ' Single() checks that exactly one window was answered; its entry is the caption, a line
        ' feed, then the box text.
        Assert.StartsWith("Rules of the Sim" & vbLf, rules.Single())
        Assert.Contains("Reds are happy with 3 or more Red neighbors", rules.Single())
        Dim about = Answering(Sub() f.AboutToolStripMenuItem.PerformClick(), "OK")
        Assert.StartsWith("About Us" & vbLf, about.Single())
        Assert.Contains("Summit-Sim Ver.", about.Single())
    End Sub

    <Fact>
    Public Sub SettingsAreAppliedByRunAndDefaultsComeBack()
        f.SettingsToolStripMenuItem.PerformClick()
        Assert.True(Settings().Visible)
        ' A red move chance of 0 keeps the lone red at P16 in place for the round.
        Settings().TxtRedMoveSet.Text = "0"
        Settings().CloseForm2.PerformClick()
        Assert.False(Settings().Visible)
        Place(f, f.RedRadio, "P16")
        Run(f, 1)
        Assert.Equal(Color.Red, Cell(f, "P16").BackColor)

        f.SettingsToolStripMenuItem.PerformClick()
        ' Restoring the defaults gives move chances 100, 50, 50 and happy thresholds 3, 3, 3, in
        ' red, blue, green order; with red back at 100 the same red then leaves P16.
        Settings().DefaultRestore.PerformClick()
        Dim restored = Settings()
        Assert.Equal({"100", "50", "50", "3", "3", "3"}, {restored.TxtRedMoveSet.Text, restored.TxtBlueMoveSet.Text, restored.TxtGreenMoveSet.Text, restored.TxtRedHappy.Text, restored.TxtBlueHappy.Text, restored.TxtGreenHappy.Text})
        Run(f, 1)
        Assert.Equal(Color.White, Cell(f, "P16").BackColor)
    End Sub

    <Fact>
    Public Sub SaveWritesOneLineACellColumnByColumn()
        Place(f, f.RedRadio, "A2")
        Place(f, f.BlueRadio, "B1")
        Place(f, f.GreenRadio, "P16")
        Save()
        Dim lines = File.ReadAllLines(path)
        File.Delete(path)
        Assert.Equal(256, lines.Length)
        Assert.Equal({"0", "1", "0"}, lines.Take(3))
        Assert.Equal("2", lines(16))
        Assert.Equal("3", lines(255))
        Assert.Equal(253, lines.Count(Function(l) l = "0"))
    End Sub

    <Fact>
    Public Sub CancellingSaveWritesNothingAndAFailedSaveSaysSo()
        f.SaveFileDialog1.FileName = path
        Answering(Sub() f.SaveMenu.PerformClick(), "Cancel")
        Assert.False(File.Exists(path))

        ' FileShare.None keeps the program from writing the file; the answers cover the save
        ' dialog, the window for the existing file, then the error box, which is the last one
        ' seen.
        Using File.Open(path, FileMode.Create, FileAccess.Write, FileShare.None)
            Dim seen = Answering(Sub() f.SaveMenu.PerformClick(), "Save", "OK", "OK")
            Assert.StartsWith("Save Error" & vbLf & "The grid was not saved.", seen.Last())
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub LoadSetsTheGridAndLeavesCellsOfOtherLinesAlone()
        Dim lines = Enumerable.Repeat("0", 256).ToArray()
        lines(1) = "1"
        lines(16) = "2"
        lines(255) = "3"
        ' 7 is not one of the codes, so P15 keeps the red placed before loading.
        lines(254) = "7"
        File.WriteAllLines(path, lines)
        Place(f, f.RedRadio, "A1", "P15")
        Load()
        File.Delete(path)
        Assert.Equal(Color.White, Cell(f, "A1").BackColor)
        Assert.Equal(Color.Red, Cell(f, "A2").BackColor)
        Assert.Equal(Color.Blue, Cell(f, "B1").BackColor)
        Assert.Equal(Color.Green, Cell(f, "P16").BackColor)
        Assert.Equal(Color.Red, Cell(f, "P15").BackColor)
        Assert.Equal(252, Count(f, Color.White))
    End Sub

    <Fact>
    Public Sub SavingBackToTheLoadedFileKeepsTheChange()
        File.WriteAllLines(path, Enumerable.Repeat("2", 256))
        Load()
        Place(f, f.GreenRadio, "C5")
        Save()
        Dim lines = File.ReadAllLines(path)
        File.Delete(path)
        Assert.Equal(256, lines.Length)
        Assert.Equal("3", lines(2 * 16 + 4))
        Assert.Equal(255, lines.Count(Function(l) l = "2"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainAndTheSettingsWindows()
        f.SettingsToolStripMenuItem.PerformClick()
        Dim window = Settings()
        ' Exit must also dispose the open settings window; FormTest.Dispose skips closing an
        ' already disposed Form1.
        f.ExitMenu.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(window.IsDisposed)
    End Sub

End Class
