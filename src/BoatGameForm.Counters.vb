Partial Public Class BoatGameForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these labels, and assigning a new Label to the field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label557 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because each of these is declared WithEvents, Visual Basic compiles it as a Friend property
    ''' over a hidden backing field. That is why reflection finds such fields with GetProperty and
    ''' NonPublic binding, not with GetField. Until a Label is assigned, the property returns
    ''' Nothing, and reading Text from it throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Label588 As System.Windows.Forms.Label
    Friend WithEvents Label589 As System.Windows.Forms.Label
    Friend WithEvents Label590 As System.Windows.Forms.Label
    Friend WithEvents Label591 As System.Windows.Forms.Label
    Friend WithEvents Label592 As System.Windows.Forms.Label
    Friend WithEvents Label593 As System.Windows.Forms.Label
    Friend WithEvents Label594 As System.Windows.Forms.Label
    Friend WithEvents Label595 As System.Windows.Forms.Label
    Friend WithEvents Label596 As System.Windows.Forms.Label
    Friend WithEvents Label597 As System.Windows.Forms.Label
    Friend WithEvents Label598 As System.Windows.Forms.Label
    Friend WithEvents Label599 As System.Windows.Forms.Label
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents Label609 As System.Windows.Forms.Label
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents Label611 As System.Windows.Forms.Label
    Friend WithEvents Label612 As System.Windows.Forms.Label
    Friend WithEvents Label613 As System.Windows.Forms.Label
    Friend WithEvents Label614 As System.Windows.Forms.Label
    Friend WithEvents Label615 As System.Windows.Forms.Label
    Friend WithEvents Label616 As System.Windows.Forms.Label
    Friend WithEvents Label617 As System.Windows.Forms.Label
    Friend WithEvents Label618 As System.Windows.Forms.Label
    Friend WithEvents Label619 As System.Windows.Forms.Label
    Friend WithEvents Label620 As System.Windows.Forms.Label
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents Label622 As System.Windows.Forms.Label
    Friend WithEvents Label623 As System.Windows.Forms.Label
    Friend WithEvents Label624 As System.Windows.Forms.Label
    Friend WithEvents Label625 As System.Windows.Forms.Label

    ''' <summary>
    ''' The handler reads neither sender nor e, so any caller may pass Nothing for both. Every call
    ''' rewrites all four labels, so edits made to them elsewhere last only until the next refresh.
    ''' </summary>
    Private Sub RefreshCounters(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Handles MyBase.Load runs this on the form's first Show, not in the constructor, so the
        ' cell stays blank until then. GameLabel313 is the centre of the 25 by 25 grid, which is
        ' laid out row by row. Counting from zero, its row is (313 - 1) \ 25 = 12 and its column
        ' is (313 - 1) Mod 25 = 12, which is the 13th row and 13th column of 25. GameValue1 also
        ' starts at 313.
        GameLabel313.Text = "V"
        ' The text is a fixed literal and is not built from any field. Changing GameValue4, which
        ' starts at 10, or any other counter does not alter this readout, and every refresh sets
        ' it back to 10/50.
        WaterLabel.Text = "10/50"
        ' CStr of an Integer gives plain digits with no grouping and a leading minus for
        ' negatives, so 1250 shows as "1250" and -3 as "-3".
        ScoreLabel.Text = CStr(ScoreValue)
        ' BoatValue starts at 0 on each new form, so the first Load shows 0 here, as ScoreLabel
        ' does. Both labels are copied from their fields only at this point, so a later change to
        ' either field appears only after another call.
        BoatLabel.Text = CStr(BoatValue)
    End Sub

End Class
