' A Windows Forms damage calculator for a d20 attack. It reads the attack modifier, target AC,
' damage dice, damage modifier, attack count, crit threshold and crit multiplier from text boxes.
' KeyPress handlers limit which characters can be typed, and LostFocus handlers rewrite each box
' as a normalized integer. Whenever an input changes, the two summary labels are rebuilt from
' shared sign and phrase fields. The calculate button relies on that normalized text to compute
' the hit chance, the chance that every attack hits, and the minimum, maximum and crit damage.
' Importing System.Convert lets ToInt32 be called unqualified.
Imports System.Convert

Public Class CombatCalculatorForm
    Dim AC As Integer = 0
    Dim AttackMod As Integer = 0
    Dim Advantage As Boolean = False
    Dim Disadvantage As Boolean = False
    Dim MinCritRoll As Integer = 20
    Dim HitChance As Double = 0

    Dim DmgDie As Integer = 4
    Dim DmgDieNum As Integer = 1
    Dim DmgMod As Integer = 0
    Dim NumAtks As Integer = 1
    Dim NumAtkRolls As Integer = 1

    ''' <summary>
    ''' These result fields are written by CalcButton_Click before they are displayed, so their
    ''' initial values never appear.
    ''' </summary>
    Dim MinDmg As Integer = 1
    Dim MaxCritDmg As Integer = 1
    Dim MaxNormalDmg As Integer = 4
    Dim MultiHitChance As Double = 0
    Dim Resistant As Boolean = False
    Dim Vulnerable As Boolean = False
    ''' <summary>
    ''' A sign is "+" for zero or positive values and a space for negative ones, because the
    ''' number's own text already carries the "-". The two strings are phrase fragments set by the
    ''' radio button handlers and used when rebuilding the labels.
    ''' </summary>
    Dim AttackModSign As Char = "+"c,
        DmgModSign As Char = "+"c,
        ToHitString As String = " To Hit, ",
        DefenseModString As String = ""

    Private Sub CombatCalculatorForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Changing the index from none to 0 raises SelectedIndexChanged, which fills the attack
        ' summary at startup. It also gives CalcButton_Click's Select Case a matching die (index 0
        ' is a d4).
        DmgDieComboBox.SelectedIndex = 0
    End Sub
    Private Sub DmgDieComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DmgDieComboBox.SelectedIndexChanged
        ' For example, modifier 5, 2 dice, damage modifier -1 and 3 attacks read "+5 To Hit, 2",
        ' then the selected die text, then " -1 (x3)".
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub AdvantageRadioButton_MouseClick(sender As Object, e As MouseEventArgs) Handles AdvantageRadioButton.MouseClick
        ' The check state is managed by hand on MouseClick, so a second click clears the option,
        ' and advantage and disadvantage can never be set together.
        If Advantage = True Then
            AdvantageRadioButton.Checked = False
            Advantage = False
            ToHitString = " To Hit, "
        Else
            AdvantageRadioButton.Checked = True
            DisadvantageRadioButton.Checked = False
            Advantage = True
            Disadvantage = False
            ToHitString = " To Hit w/ Advantage, "
        End If
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub DisadvantageRadioButton_MouseClick(sender As Object, e As MouseEventArgs) Handles DisadvantageRadioButton.MouseClick
        If Disadvantage = True Then
            DisadvantageRadioButton.Checked = False
            Disadvantage = False
            ToHitString = " To Hit, "
        Else
            AdvantageRadioButton.Checked = False
            DisadvantageRadioButton.Checked = True
            Advantage = False
            Disadvantage = True
            ToHitString = " To Hit w/ Disadvantage, "
        End If
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub ResistantRadioButton_MouseClick(sender As Object, e As MouseEventArgs) Handles ResistantRadioButton.MouseClick
        If Resistant = True Then
            ResistantRadioButton.Checked = False
            Resistant = False
            DefenseModString = ""
        Else
            ResistantRadioButton.Checked = True
            VulnerableRadioButton.Checked = False
            Resistant = True
            Vulnerable = False
            ' The doubled ampersand shows as a single "&" in a label that uses mnemonics.
            DefenseModString = " && has resistance"
        End If
        DefenseSummaryLabel.Text = "AC " & ACTextBox.Text & DefenseModString
    End Sub
    Private Sub VulnerableRadioButton_MouseClick(sender As Object, e As MouseEventArgs) Handles VulnerableRadioButton.MouseClick
        If Vulnerable = True Then
            VulnerableRadioButton.Checked = False
            Vulnerable = False
            DefenseModString = ""
        Else
            ResistantRadioButton.Checked = False
            VulnerableRadioButton.Checked = True
            Resistant = False
            Vulnerable = True
            DefenseModString = " && is vulnerable"
        End If
        DefenseSummaryLabel.Text = "AC " & ACTextBox.Text & DefenseModString
    End Sub
    Private Sub AttackModTextBox_LostFocus(sender As Object, e As EventArgs) Handles AttackModTextBox.LostFocus
        Dim myOut As Integer

        ' TryParse accepts a leading sign, so "+3" is stored back as "3". Text with a sign
        ' elsewhere, such as "5-", or a lone "-" fails and falls to the reset branch.
        If Integer.TryParse(AttackModTextBox.Text, myOut) Then
            If (myOut = 0) Then
                AttackModTextBox.Text = "0"
                AttackModSign = "+"c
            ElseIf (myOut > 0) Then
                AttackModSign = "+"c
            Else
                ' A negative value already prints its "-", so a space replaces the "+".
                AttackModSign = " "c
            End If
            AttackModTextBox.Text = myOut.ToString

        Else
            AttackModTextBox.Text = "0"
            AttackModSign = "+"c
        End If
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub AttackModTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AttackModTextBox.KeyPress
        ' The allowed codes are backspace (8), "-" (45), "+" (43) and delete (127). Any other
        ' character outside the digits 48 to 57 is swallowed. A sign can still land mid-number,
        ' which is why LostFocus re-parses the text.
        If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 45) And (Asc(e.KeyChar) <> 43) And (Asc(e.KeyChar) <> 127) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub AttackNumTextBox_LostFocus(sender As Object, e As EventArgs) Handles AttackNumTextBox.LostFocus
        Dim myOut As Integer

        ' Values below 1 become 1. Digits too large for an Integer fail TryParse and also reset to
        ' 1.
        If Integer.TryParse(AttackNumTextBox.Text, myOut) Then
            If (myOut < 1) Then
                AttackNumTextBox.Text = "1"
            Else
                AttackNumTextBox.Text = myOut.ToString
            End If

        Else
            AttackNumTextBox.Text = "1"
        End If
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub AttackNumTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AttackNumTextBox.KeyPress
        ' Only digits and the editing keys are accepted, so attack and dice counts cannot be typed
        ' as negative.
        If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 127) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DmgDieNumTextBox_LostFocus(sender As Object, e As EventArgs) Handles DmgDieNumTextBox.LostFocus
        Dim myOut As Integer

        If Integer.TryParse(DmgDieNumTextBox.Text, myOut) Then
            If (myOut < 1) Then
                DmgDieNumTextBox.Text = "1"
            Else
                DmgDieNumTextBox.Text = myOut.ToString
            End If

        Else
            DmgDieNumTextBox.Text = "1"
        End If
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub DmgDieNumTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DmgDieNumTextBox.KeyPress
        If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 127) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DmgModTextBox_LostFocus(sender As Object, e As EventArgs) Handles DmgModTextBox.LostFocus
        Dim myOut As Integer

        ' This mirrors the attack modifier handling: the sign character is chosen for the damage
        ' part of the summary, and bad text resets to 0.
        If Integer.TryParse(DmgModTextBox.Text, myOut) Then
            If (myOut = 0) Then
                DmgModTextBox.Text = "0"
                DmgModSign = "+"c
            ElseIf (myOut > 0) Then
                DmgModSign = "+"c
            Else
                DmgModSign = " "c
            End If
            DmgModTextBox.Text = myOut.ToString

        Else
            DmgModTextBox.Text = "0"
            DmgModSign = "+"c
        End If
        AttackSummaryLabel.Text = AttackModSign & AttackModTextBox.Text & ToHitString & DmgDieNumTextBox.Text & DmgDieComboBox.SelectedItem & DmgModSign & DmgModTextBox.Text & " (x" & AttackNumTextBox.Text & ")"
    End Sub
    Private Sub DmgModTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DmgModTextBox.KeyPress
        If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 45) And (Asc(e.KeyChar) <> 43) And (Asc(e.KeyChar) <> 127) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub MinCritRollTextBox_LostFocus(sender As Object, e As EventArgs) Handles MinCritRollTextBox.LostFocus
        Dim myOut As Integer
        ' The threshold is clamped to 18 through 20, and unparseable or empty text becomes 20. An
        ' in-range value keeps its typed text (for example "019"), which CInt later reads as 19.
        ' Unlike the other boxes, this one does not refresh a summary label.
        If Integer.TryParse(MinCritRollTextBox.Text, myOut) Then
            If (myOut < 18) Then
                MinCritRollTextBox.Text = "18"
                Exit Sub
            End If
            If (myOut > 20) Then
                MinCritRollTextBox.Text = "20"
                Exit Sub
            End If
        Else
            MinCritRollTextBox.Text = "20"
        End If
    End Sub
    Private Sub MinCritRollTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MinCritRollTextBox.KeyPress
        If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 127) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub ACTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ACTextBox.KeyPress
        If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 127) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' AC is floored at 1. Because KeyPress blocks "-", only 0 or overflow actually trigger the
    ''' reset.
    ''' </summary>
    Private Sub ACTextBox_LostFocus(sender As Object, e As EventArgs) Handles ACTextBox.LostFocus
        Dim myOut As Integer

        If Integer.TryParse(ACTextBox.Text, myOut) Then
            If (myOut < 1) Then
                ACTextBox.Text = "1"
            Else
                ACTextBox.Text = myOut.ToString
            End If

        Else
            ACTextBox.Text = "1"
        End If
        DefenseSummaryLabel.Text = "AC " & ACTextBox.Text & DefenseModString
    End Sub
    Private Sub CritBonusTextBox_LostFocus(sender As Object, e As EventArgs) Handles CritBonusTextBox.LostFocus
        ' Character 0 is the mask's literal x, and the digit after it is the dice multiplier on a
        ' crit. Values 0 and 1, or no digit at all, are raised to 2.
        If (Val(Mid(CritBonusTextBox.Text, 2, 1)) < 2) Then
            CritBonusTextBox.Text = "2"
        End If
    End Sub
    Private Sub CalcButton_Click(sender As Object, e As EventArgs) Handles CalcButton.Click

        Dim CritMod As Integer

        ' Taking focus here makes any focused text box raise LostFocus, so its normalization has
        ' run before the ToInt32 calls below read the text.
        CalcButton.Select()

        ' The digit after the leading literal is the crit multiplier. For example, "x3" gives 3,
        ' which triples the dice count in the crit damage formula.
        CritMod = CInt(CritBonusTextBox.Text.Substring(1, 1))

        DmgDieNum = ToInt32(DmgDieNumTextBox.Text)
        DmgMod = ToInt32(DmgModTextBox.Text)
        NumAtks = ToInt32(AttackNumTextBox.Text)
        AC = ToInt32(ACTextBox.Text)
        NumAtkRolls = 1

        AttackMod = ToInt32(AttackModTextBox.Text)
        NumAtks = ToInt32(AttackNumTextBox.Text)
        MinCritRoll = CInt(MinCritRollTextBox.Text)
        ' The list index maps to die sides 4, 6, 8, 10 and 12. Any other index leaves DmgDie at
        ' its previous value.
        Select Case DmgDieComboBox.SelectedIndex
            Case 0
                DmgDie = 4
            Case 1
                DmgDie = 6
            Case 2
                DmgDie = 8
            Case 3
                DmgDie = 10
            Case 4
                DmgDie = 12
        End Select

        'Roll 20 = Automatic
        HitChance = 21 - AC + AttackMod
        ' HitChance counts the winning faces of a d20. AC 15 with +5 gives 21 - 15 + 5 = 11 faces,
        ' which becomes 55% below. A very high AC drives the count negative, so it is clamped to
        ' 0.
        If (HitChance < 0) Then
            HitChance = 0
        End If
        ' Every crit roll hits, so there are at least 21 - MinCritRoll hit faces. That is 1 face
        ' for 20 and 3 faces for 18.
        If (HitChance < 21 - MinCritRoll) Then
            HitChance = 21 - MinCritRoll
        End If
        'Multiply by 5% 
        HitChance *= 5
        'Chance to Hit is always maximum of 95%
        If (HitChance >= 100) Then
            HitChance = 95
        End If
        If (Advantage = True) Then
            NumAtkRolls = 2
            'Chance to win minimum once after X attempts
            HitChance = (1 - (1 - (HitChance / 100)) ^ NumAtkRolls) * 100
            ChanceToHitResultLabel.Text = "- " & HitChance & "% -"
        ElseIf (Disadvantage = True) Then
            NumAtkRolls = 2
            ' Both rolls must hit, so 55% becomes 0.55^2, which rounds to 30.25%.
            HitChance = Math.Round(((HitChance / 100) ^ NumAtkRolls) * 100, 2)
            ChanceToHitResultLabel.Text = "- " & HitChance & "% -"
        Else
            ChanceToHitResultLabel.Text = "- " & HitChance & "% -"
        End If
        If (NumAtks > 1) Then
            TotalChanceSuccessLabel.Visible = True
            TotalChanceSuccessLabel.Refresh()
            ' This uses the already adjusted per-attack chance and assumes independent attacks. At
            ' 55% with 3 attacks, 0.55^3 = 0.166375, shown as 16.64%.
            MultiHitChance = Math.Round(((HitChance / 100) ^ NumAtks) * 100, 2)
            TotalChanceSuccessResultLabel.Text = "- " & MultiHitChance & "% -"
        Else
            TotalChanceSuccessLabel.Visible = False
            TotalChanceSuccessResultLabel.Text = ""
        End If

        ' The minimum has every die showing 1 and the maximum has every die at its top face. A
        ' crit multiplies only the dice count, and the modifier is added once per attack. For
        ' 2d8+3, 3 attacks and x2: min (2+3)*3 = 15, max (16+3)*3 = 57, crit (8*4+3)*3 = 105.
        MinDmg = ((1 * DmgDieNum) + DmgMod) * NumAtks
        MaxNormalDmg = ((DmgDie * DmgDieNum) + DmgMod) * NumAtks
        MaxCritDmg = ((DmgDie * (DmgDieNum * CritMod)) + DmgMod) * NumAtks

        If Resistant = True Then
            ' Integer /= divides as Double and converts back with round-half-to-even, so 15
            ' becomes 8 and 57 becomes 28.
            MinDmg /= 2
            MaxCritDmg /= 2
            MaxNormalDmg /= 2
        ElseIf Vulnerable = True Then
            MinDmg *= 2
            MaxCritDmg *= 2
            MaxNormalDmg *= 2
        End If

        ' The floor is applied after resistance or vulnerability. For example, 1d4-3 for one
        ' attack gives -2, then -1 with resistance, and is shown as 1.
        If (MinDmg < 1) Then
            MinDmg = 1
        End If
        MinDmgResultLabel.Text = "- " & MinDmg & " -"
        MaxNormalDmgResultLabel.Text = "- " & MaxNormalDmg & " -"
        MaxCritDmgResultLabel.Text = "- " & MaxCritDmg & " -"

    End Sub


End Class
