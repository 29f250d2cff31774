Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Parallel runs are turned off for the assembly because these tests show real forms. One of them
''' counts every BoatGameForm in Application.OpenForms, which is shared across the process, so a
''' form shown by another running test would break Assert.Single.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub BoatGameFormHoldsA25By25GridOfCells()
        Using form As New BoatGameForm()
            Assert.Equal(625, form.Controls.OfType(Of Label)().Count(Function(l) l.Name.StartsWith("GameLabel")))
            ' Cells 1 and 26 share a Left and 26 sits lower, so the grid fills row by row with 25
            ' cells per row. Cells 25 and 625 share the last column, and cells 601 and 625 share
            ' the bottom row.
            Assert.Equal(form.GameLabel1.Left, form.GameLabel26.Left)
            Assert.True(form.GameLabel26.Top > form.GameLabel1.Top)
            Assert.Equal(form.GameLabel25.Left, form.GameLabel625.Left)
            Assert.Equal(form.GameLabel601.Top, form.GameLabel625.Top)
            Assert.True(form.GameLabel625.Left > form.GameLabel1.Left AndAlso form.GameLabel625.Top > form.GameLabel1.Top)
            For n As Integer = 1 To 625
                ' WithEvents Friend fields compile to non-public properties, so NonPublic binding
                ' is needed here. Assert.Same then checks that the property and the Controls entry
                ' found by name are one instance.
                Dim cell = GetType(BoatGameForm).GetProperty("GameLabel" & n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
                Assert.NotNull(cell)
                Assert.Same(form.Controls("GameLabel" & n), cell)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShownBoatGameFormShowsTheOpeningReadouts()
        Using form As New BoatGameForm()
            Assert.Equal("", form.GameLabel313.Text)
            ' Load fires on the first Show, so the readouts are set only from this point on.
            form.Show()
            Assert.Equal("V", form.GameLabel313.Text)
            Assert.Equal("10/50", form.WaterLabel.Text)
            Assert.Equal("0", form.ScoreLabel.Text)
            Assert.Equal("0", form.BoatLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReturnOnLoseFormOpensANewBoatGame()
        Using lose As New LoseForm()
            lose.Show()
            lose.ReturnButton.PerformClick()
            ' The new game form is not covered by the Using, so the Finally disposes every one
            ' found, even when an assertion fails.
            Dim games = Application.OpenForms.OfType(Of BoatGameForm)().ToList()
            Try
                Assert.Single(games)
                Assert.True(games(0).Visible)
                Assert.False(lose.Visible)
                Assert.False(lose.IsDisposed)
            Finally
                games.ForEach(Sub(g) g.Dispose())
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TicTacToeBoardHasThreeRowsOfThreeEqualButtonsInReadingTabOrder()
        Using form As New TicTacToeForm()
            Dim buttons = form.Controls.OfType(Of Button)().ToList()
            Assert.Equal(9, buttons.Count)
            Assert.Single(buttons.Select(Function(b) b.Size).Distinct())
            For Each row In buttons.GroupBy(Function(b) b.Top)
                Assert.Equal(3, row.Count())
            Next
            Assert.Equal(3, buttons.Select(Function(b) b.Top).Distinct().Count())
            Assert.Equal(3, buttons.Select(Function(b) b.Left).Distinct().Count())
            Dim tabOrder As New List(Of Control)()
            ' Passing Nothing returns the first control in tab order, and the walk ends when
            ' GetNextControl returns Nothing. Assert.Equal compares the two sequences in order, so
            ' the tab order must match top-then-left reading order.
            Dim nextControl = form.GetNextControl(Nothing, True)
            While nextControl IsNot Nothing
                tabOrder.Add(nextControl)
                nextControl = form.GetNextControl(nextControl, True)
            End While
            Assert.Equal(buttons.OrderBy(Function(b) b.Top).ThenBy(Function(b) b.Left), tabOrder)
        End Using
    End Sub

    <Fact>
    Public Sub ImageResourceReturnsABitmap()
        Assert.NotNull(ProjectResources.ImageResource)
    End Sub

End Class
