''' <summary>
''' Drives the real form as its handlers are joined: a box is typed into and left, so that its
''' LostFocus runs, KeyPress and MouseClick are raised on the control itself, and Calculate is
''' clicked.
''' </summary>
Public Class CombatCalculatorFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test starts from a fresh
    ''' form with its default values. The constructor shows that form and Dispose closes it.
    ''' </summary>
    Private ReadOnly Form As New CombatCalculatorForm()

    Public Sub New()
        ' Focus only succeeds on a visible control. Without Show, Enter could not move focus into
        ' and out of a box, so no LostFocus handler would run.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    ''' <summary>
    ''' Focus goes into the box, the text is set, and then focus moves to the Calculate button. The
    ''' box loses focus, so its LostFocus handler runs, normalizing the text and rebuilding the
    ''' summaries before the test reads them.
    ''' </summary>
    Private Sub Enter(box As Control, text As String)
        box.Focus()
        box.Text = text
        Form.CalcButton.Focus()
    End Sub

    Private Shared Sub Raise(control As Control, handler As String, e As EventArgs)
        ' Reflection calls the protected On method declared on Control. This raises the named
        ' event on that control, so the handlers the form attached to it run just as they would
        ' for real input.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Sub Click(control As Control)
        ' A single left-button click at 0,0 is raised as MouseClick alone, not Click. What Checked
        ' becomes is therefore left to the form's MouseClick handlers, which the tests below show
        ' clearing a button on its second click.
        Raise(control, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Private Shared Function Swallows(box As Control, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        ' Handled comes back True when the form's KeyPress handler rejects the character. A letter
        ' is rejected, and a minus sign is let through so negative modifiers can be typed.
        Return e.Handled
    End Function

    Private Sub Calculate()
        Form.CalcButton.PerformClick()
    End Sub

    Private Function DamageShown() As String()
        ' Minimum, maximum normal and maximum crit damage, in the order the assertions compare
        ' them.
        Return {Form.MinDmgResultLabel.Text, Form.MaxNormalDmgResultLabel.Text, Form.MaxCritDmgResultLabel.Text}
    End Function

    <Fact>
    Public Sub Start_ShowsTheSummariesOfTheDefaults()
        ' The defaults are a +0 attack modifier, one 1d4+0 attack and AC 10.
        Assert.Equal("+0 To Hit, 1d4+0 (x1)", Form.AttackSummaryLabel.Text)
        Assert.Equal("AC 10", Form.DefenseSummaryLabel.Text)
        Assert.Same(Form.AttackModTextBox.Parent, Form.AttackerLabel.Parent)
        Assert.Same(Form.ACTextBox.Parent, Form.DefenderLabel.Parent)
    End Sub

    <Fact>
    Public Sub AttackEntry_NormalizesEachBoxAndRebuildsTheSummary()
        ' A leading plus sign is dropped. An empty modifier becomes 0, and an empty die count or a
        ' zero attack count becomes 1.
        Enter(Form.AttackModTextBox, "+5")
        Assert.Equal("5", Form.AttackModTextBox.Text)
        Enter(Form.DmgModTextBox, "")
        Assert.Equal("0", Form.DmgModTextBox.Text)
        Enter(Form.DmgDieNumTextBox, "")
        Assert.Equal("1", Form.DmgDieNumTextBox.Text)
        Enter(Form.AttackNumTextBox, "0")
        Assert.Equal("1", Form.AttackNumTextBox.Text)

        Enter(Form.DmgDieNumTextBox, "2")
        ' Index 1 of the die list is the d6, as the summary below shows.
        Form.DmgDieComboBox.SelectedIndex = 1
        Enter(Form.DmgModTextBox, "3")
        Enter(Form.AttackNumTextBox, "2")
        Assert.Equal("+5 To Hit, 2d6+3 (x2)", Form.AttackSummaryLabel.Text)

        Assert.True(Swallows(Form.AttackModTextBox, "a"c))
        Assert.False(Swallows(Form.AttackModTextBox, "-"c))
    End Sub

    <Fact>
    Public Sub AdvantageAndDisadvantage_ExcludeEachOtherAndClearOnASecondClick()
        Click(Form.AdvantageRadioButton)
        Assert.True(Form.AdvantageRadioButton.Checked)
        Assert.Equal("+0 To Hit w/ Advantage, 1d4+0 (x1)", Form.AttackSummaryLabel.Text)

        Click(Form.DisadvantageRadioButton)
        Assert.False(Form.AdvantageRadioButton.Checked)
        Assert.True(Form.DisadvantageRadioButton.Checked)
        Assert.Equal("+0 To Hit w/ Disadvantage, 1d4+0 (x1)", Form.AttackSummaryLabel.Text)

        Click(Form.DisadvantageRadioButton)
        Assert.False(Form.DisadvantageRadioButton.Checked)
        Assert.Equal("+0 To Hit, 1d4+0 (x1)", Form.AttackSummaryLabel.Text)
    End Sub

    <Fact>
    Public Sub Defender_NormalizesTheArmorClassAndTogglesResistanceAndVulnerability()
        Click(Form.ResistantRadioButton)
        ' A label shows "&&" as one ampersand, so the stored text holds it doubled.
        Assert.Equal("AC 10 && has resistance", Form.DefenseSummaryLabel.Text)

        Enter(Form.ACTextBox, "")
        Assert.Equal("1", Form.ACTextBox.Text)
        Enter(Form.ACTextBox, "0")
        Assert.Equal("1", Form.ACTextBox.Text)

        Enter(Form.ACTextBox, "15")
        Click(Form.VulnerableRadioButton)
        Assert.False(Form.ResistantRadioButton.Checked)
        Assert.True(Form.VulnerableRadioButton.Checked)
        Assert.Equal("AC 15 && is vulnerable", Form.DefenseSummaryLabel.Text)

        Click(Form.VulnerableRadioButton)
        Assert.False(Form.VulnerableRadioButton.Checked)
        Assert.Equal("AC 15", Form.DefenseSummaryLabel.Text)
    End Sub

    <Fact>
    Public Sub CritSettings_KeepTheMinimumRollFrom18To20AndTheBonusAtLeastX2()
        Enter(Form.MinCritRollTextBox, "17")
        ' The minimum crit roll is clamped to 18 through 20, and an empty box falls back to 20.
        Assert.Equal("18", Form.MinCritRollTextBox.Text)
        Enter(Form.MinCritRollTextBox, "25")
        Assert.Equal("20", Form.MinCritRollTextBox.Text)
        Enter(Form.MinCritRollTextBox, "")
        Assert.Equal("20", Form.MinCritRollTextBox.Text)

        Enter(Form.CritBonusTextBox, "1")
        ' The crit bonus is shown with an x prefix and raised to at least 2.
        Assert.Equal("x2", Form.CritBonusTextBox.Text)
        Enter(Form.CritBonusTextBox, "")
        Assert.Equal("x2", Form.CritBonusTextBox.Text)
    End Sub

    <Fact>
    Public Sub ChanceToHit_ForOneAndAllAttacksWithAndWithoutAdvantage()
        Enter(Form.AttackModTextBox, "5")
        Enter(Form.ACTextBox, "15")
        Calculate()
        ' With +5 against AC 15, rolls of 10 through 20 hit: 11 of 20 faces, or 55%. A single
        ' attack hides the all-attacks total.
        Assert.Equal("- 55% -", Form.ChanceToHitResultLabel.Text)
        Assert.False(Form.TotalChanceSuccessLabel.Visible)

        Enter(Form.AttackNumTextBox, "2")
        Calculate()
        Assert.True(Form.TotalChanceSuccessLabel.Visible)
        ' Two attacks must both hit: 0.55 × 0.55 = 0.3025.
        Assert.Equal("- 30.25% -", Form.TotalChanceSuccessResultLabel.Text)

        Click(Form.AdvantageRadioButton)
        Calculate()
        ' With advantage, only two misses in a row fail: 1 − 0.45 × 0.45 = 0.7975. Disadvantage
        ' needs both rolls to hit, which gives 0.3025 again.
        Assert.Equal("- 79.75% -", Form.ChanceToHitResultLabel.Text)
        Click(Form.DisadvantageRadioButton)
        Calculate()
        Assert.Equal("- 30.25% -", Form.ChanceToHitResultLabel.Text)
    End Sub

    <Fact>
    Public Sub Damage_MultipliesDiceOnACritAndHalvesOrDoublesForTheDefender()
        Form.DmgDieComboBox.SelectedIndex = 1
        Enter(Form.DmgDieNumTextBox, "2")
        Enter(Form.DmgModTextBox, "3")
        Enter(Form.AttackNumTextBox, "2")
        Calculate()
        ' Each 2d6+3 attack does at least 5 and at most 15. A x2 crit doubles the dice to 4d6, for
        ' 24 + 3 = 27. Two attacks double all three values.
        Assert.Equal({"- 10 -", "- 30 -", "- 54 -"}, DamageShown())

        ' One attack of 2d6+3 halves 5, 15 and 27 to 2, 8 and 14: Visual Basic rounds half to even.
        Enter(Form.AttackNumTextBox, "1")
        Click(Form.ResistantRadioButton)
        Calculate()
        Assert.Equal({"- 2 -", "- 8 -", "- 14 -"}, DamageShown())

        Click(Form.VulnerableRadioButton)
        Calculate()
        ' Clicking Vulnerable clears Resistant, and the single attack's 5, 15 and 27 are doubled.
        Assert.Equal({"- 10 -", "- 30 -", "- 54 -"}, DamageShown())

        Click(Form.VulnerableRadioButton)
        Enter(Form.DmgModTextBox, "-5")
        Calculate()
        ' 2d6−5 would give a minimum of −3, but the minimum damage shown is 1.
        Assert.Equal("- 1 -", Form.MinDmgResultLabel.Text)
    End Sub

    <Fact>
    Public Sub ChanceToHit_IsCappedAt95AndEveryCritRollHitsOnce()
        Enter(Form.AttackModTextBox, "20")
        Calculate()
        ' +20 against AC 10 would hit on every roll, but the chance is capped at 95%.
        Assert.Equal("- 95% -", Form.ChanceToHitResultLabel.Text)

        ' Rolls 18 to 20 hit, and 19 and 20 are not counted a second time.
        Enter(Form.AttackModTextBox, "0")
        Enter(Form.ACTextBox, "19")
        Enter(Form.MinCritRollTextBox, "18")
        Calculate()
        Assert.Equal("- 15% -", Form.ChanceToHitResultLabel.Text)

        ' A natural 20 hits even when AC is at the minimum crit roll and out of reach.
        Enter(Form.AttackModTextBox, "-5")
        Enter(Form.ACTextBox, "20")
        Enter(Form.MinCritRollTextBox, "20")
        Calculate()
        ' −5 against AC 20 needs a 25, so only the natural 20 hits: 1 face in 20.
        Assert.Equal("- 5% -", Form.ChanceToHitResultLabel.Text)
    End Sub
End Class
