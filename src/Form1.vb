Imports System.Math
Public Class Form1


    ''' <summary>
    ''' Replaces every blank unit-count box with 0, so the Long conversions in Calculate_Click never
    ''' receive an empty string. Only boxes that are exactly empty are changed; any other
    ''' non-numeric text is left as is and still reaches those conversions.
    ''' </summary>
    Sub AntiEmpty()
        ' Assigning the integer 0 to Text stores the string "0" under implicit conversion, which
        ' is what the later Long conversion parses.
        If TUnitSpear.Text = "" Then TUnitSpear.Text = 0
        If TUnitSword.Text = "" Then TUnitSword.Text = 0
        If TUnitAxe.Text = "" Then TUnitAxe.Text = 0
        If TUnitArcher.Text = "" Then TUnitArcher.Text = 0
        If TUnitSpy.Text = "" Then TUnitSpy.Text = 0
        If TUnitLight.Text = "" Then TUnitLight.Text = 0
        If TUnitMarcher.Text = "" Then TUnitMarcher.Text = 0
        If TUnitHeavy.Text = "" Then TUnitHeavy.Text = 0
        If TUnitRam.Text = "" Then TUnitRam.Text = 0
        If TUnitCatapult.Text = "" Then TUnitCatapult.Text = 0
        If TUnitSnob.Text = "" Then TUnitSnob.Text = 0
        If TUnitKnight.Text = "" Then TUnitKnight.Text = 0

    End Sub


    ''' <summary>
    ''' Reads the twelve unit counts, fills the cost, strength, carry and build-time boxes, then
    ''' appends a text rating built from some of those boxes. Every total is the sum over all units
    ''' of count times that unit's stat.
    ''' </summary>
    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click

        ' Must run before the Long conversions below, because an empty box cannot convert to Long.
        AntiEmpty()

        ' The rating is built purely by appending, so it is cleared first; otherwise each click
        ' would add to the previous run's text.
        TRating.Text = ""

        Dim Kaserne As Long = 0
        Dim Stall As Long = 0

        ' Each count is converted implicitly from the box text. Several variables take their
        ' values from boxes with different names (TUnitSpy into T_Scout, TUnitKnight into
        ' T_Paladin, and so on), so that pairing must be kept when boxes are added or renamed.
        Dim T_Spear As Long = TUnitSpear.Text
        Dim T_Sword As Long = TUnitSword.Text
        Dim T_Axe As Long = TUnitAxe.Text
        Dim T_Archer As Long = TUnitArcher.Text
        Dim T_Scout As Long = TUnitSpy.Text
        Dim T_LKav As Long = TUnitLight.Text
        Dim T_SKav As Long = TUnitMarcher.Text
        Dim T_HKav As Long = TUnitHeavy.Text
        Dim T_Ram As Long = TUnitRam.Text
        Dim T_Cat As Long = TUnitCatapult.Text
        Dim T_Snob As Long = TUnitSnob.Text
        Dim T_Paladin As Long = TUnitKnight.Text

        ' A fresh TribalClassUnits is created on each click. Every lookup below goes through it by
        ' the same lowercase unit keys, so a new unit needs a matching key in each block.
        Dim UnitStats As New TribalClassUnits

        ' P_Bev starts at 0 and gains count times per-unit value for each of the twelve units.
        ' Example: 100 spear and 50 axe, with per-unit values of 1 each, give 150.
        Dim P_Bev As Long = 0
        P_Bev = P_Bev + (T_Spear * UnitStats.pop("spear"))
        P_Bev = P_Bev + (T_Sword * UnitStats.pop("sword"))
        P_Bev = P_Bev + (T_Axe * UnitStats.pop("axe"))
        P_Bev = P_Bev + (T_Archer * UnitStats.pop("archer"))
        P_Bev = P_Bev + (T_Scout * UnitStats.pop("spy"))
        P_Bev = P_Bev + (T_LKav * UnitStats.pop("light"))
        P_Bev = P_Bev + (T_SKav * UnitStats.pop("marcher"))
        P_Bev = P_Bev + (T_HKav * UnitStats.pop("heavy"))
        P_Bev = P_Bev + (T_Ram * UnitStats.pop("ram"))
        P_Bev = P_Bev + (T_Cat * UnitStats.pop("catapult"))
        P_Bev = P_Bev + (T_Paladin * UnitStats.pop("knight"))
        P_Bev = P_Bev + (T_Snob * UnitStats.pop("snob"))
        ' The totals are written as text, and the rating section later reads these boxes back. So
        ' these writes must stay ahead of the ratings.
        TCostPeople.Text = P_Bev

        Dim P_Holz As Long = 0
        P_Holz = P_Holz + (T_Spear * UnitStats.wood("spear"))
        P_Holz = P_Holz + (T_Sword * UnitStats.wood("sword"))
        P_Holz = P_Holz + (T_Axe * UnitStats.wood("axe"))
        P_Holz = P_Holz + (T_Archer * UnitStats.wood("archer"))
        P_Holz = P_Holz + (T_Scout * UnitStats.wood("spy"))
        P_Holz = P_Holz + (T_LKav * UnitStats.wood("light"))
        P_Holz = P_Holz + (T_SKav * UnitStats.wood("marcher"))
        P_Holz = P_Holz + (T_HKav * UnitStats.wood("heavy"))
        P_Holz = P_Holz + (T_Ram * UnitStats.wood("ram"))
        P_Holz = P_Holz + (T_Cat * UnitStats.wood("catapult"))
        P_Holz = P_Holz + (T_Paladin * UnitStats.wood("knight"))
        P_Holz = P_Holz + (T_Snob * UnitStats.wood("snob"))
        TCostWood.Text = P_Holz

        Dim P_Eisen As Long = 0
        P_Eisen = P_Eisen + (T_Spear * UnitStats.iron("spear"))
        P_Eisen = P_Eisen + (T_Sword * UnitStats.iron("sword"))
        P_Eisen = P_Eisen + (T_Axe * UnitStats.iron("axe"))
        P_Eisen = P_Eisen + (T_Archer * UnitStats.iron("archer"))
        P_Eisen = P_Eisen + (T_Scout * UnitStats.iron("spy"))
        P_Eisen = P_Eisen + (T_LKav * UnitStats.iron("light"))
        P_Eisen = P_Eisen + (T_SKav * UnitStats.iron("marcher"))
        P_Eisen = P_Eisen + (T_HKav * UnitStats.iron("heavy"))
        P_Eisen = P_Eisen + (T_Ram * UnitStats.iron("ram"))
        P_Eisen = P_Eisen + (T_Cat * UnitStats.iron("catapult"))
        P_Eisen = P_Eisen + (T_Paladin * UnitStats.iron("knight"))
        P_Eisen = P_Eisen + (T_Snob * UnitStats.iron("snob"))
        TCostIron.Text = P_Eisen

        Dim P_Lehm As Long = 0
        P_Lehm = P_Lehm + (T_Spear * UnitStats.stone("spear"))
        P_Lehm = P_Lehm + (T_Sword * UnitStats.stone("sword"))
        P_Lehm = P_Lehm + (T_Axe * UnitStats.stone("axe"))
        P_Lehm = P_Lehm + (T_Archer * UnitStats.stone("archer"))
        P_Lehm = P_Lehm + (T_Scout * UnitStats.stone("spy"))
        P_Lehm = P_Lehm + (T_LKav * UnitStats.stone("light"))
        P_Lehm = P_Lehm + (T_SKav * UnitStats.stone("marcher"))
        P_Lehm = P_Lehm + (T_HKav * UnitStats.stone("heavy"))
        P_Lehm = P_Lehm + (T_Ram * UnitStats.stone("ram"))
        P_Lehm = P_Lehm + (T_Cat * UnitStats.stone("catapult"))
        P_Lehm = P_Lehm + (T_Paladin * UnitStats.stone("knight"))
        P_Lehm = P_Lehm + (T_Snob * UnitStats.stone("snob"))
        TCostStone.Text = P_Lehm

        ' The attack, defense, archer-defense, cavalry-defense and carry blocks below repeat the
        ' same count-times-stat summation with a different lookup each. Their results go to TAtt,
        ' TDef, TADef, TCDef and TCarry.
        Dim CAtt As Long = 0
        CAtt = CAtt + (T_Spear * UnitStats.attack("spear"))
        CAtt = CAtt + (T_Sword * UnitStats.attack("sword"))
        CAtt = CAtt + (T_Axe * UnitStats.attack("axe"))
        CAtt = CAtt + (T_Archer * UnitStats.attack("archer"))
        CAtt = CAtt + (T_Scout * UnitStats.attack("spy"))
        CAtt = CAtt + (T_LKav * UnitStats.attack("light"))
        CAtt = CAtt + (T_SKav * UnitStats.attack("marcher"))
        CAtt = CAtt + (T_HKav * UnitStats.attack("heavy"))
        CAtt = CAtt + (T_Ram * UnitStats.attack("ram"))
        CAtt = CAtt + (T_Cat * UnitStats.attack("catapult"))
        CAtt = CAtt + (T_Paladin * UnitStats.attack("knight"))
        CAtt = CAtt + (T_Snob * UnitStats.attack("snob"))
        TAtt.Text = CAtt

        Dim CGDef As Long = 0
        CGDef = CGDef + (T_Spear * UnitStats.defense("spear"))
        CGDef = CGDef + (T_Sword * UnitStats.defense("sword"))
        CGDef = CGDef + (T_Axe * UnitStats.defense("axe"))
        CGDef = CGDef + (T_Archer * UnitStats.defense("archer"))
        CGDef = CGDef + (T_Scout * UnitStats.defense("spy"))
        CGDef = CGDef + (T_LKav * UnitStats.defense("light"))
        CGDef = CGDef + (T_SKav * UnitStats.defense("marcher"))
        CGDef = CGDef + (T_HKav * UnitStats.defense("heavy"))
        CGDef = CGDef + (T_Ram * UnitStats.defense("ram"))
        CGDef = CGDef + (T_Cat * UnitStats.defense("catapult"))
        CGDef = CGDef + (T_Paladin * UnitStats.defense("knight"))
        CGDef = CGDef + (T_Snob * UnitStats.defense("snob"))
        TDef.Text = CGDef

        ' TADef receives the archer-defense total. The defense rating later reads TDef, TADef and
        ' TCDef, so the three boxes must hold exactly these totals.
        Dim CADef As Long = 0
        CADef = CADef + (T_Spear * UnitStats.defense_archer("spear"))
        CADef = CADef + (T_Sword * UnitStats.defense_archer("sword"))
        CADef = CADef + (T_Axe * UnitStats.defense_archer("axe"))
        CADef = CADef + (T_Archer * UnitStats.defense_archer("archer"))
        CADef = CADef + (T_Scout * UnitStats.defense_archer("spy"))
        CADef = CADef + (T_LKav * UnitStats.defense_archer("light"))
        CADef = CADef + (T_SKav * UnitStats.defense_archer("marcher"))
        CADef = CADef + (T_HKav * UnitStats.defense_archer("heavy"))
        CADef = CADef + (T_Ram * UnitStats.defense_archer("ram"))
        CADef = CADef + (T_Cat * UnitStats.defense_archer("catapult"))
        CADef = CADef + (T_Paladin * UnitStats.defense_archer("knight"))
        CADef = CADef + (T_Snob * UnitStats.defense_archer("snob"))
        TADef.Text = CADef

        Dim KDef As Long = 0
        KDef = KDef + (T_Spear * UnitStats.defense_cavalry("spear"))
        KDef = KDef + (T_Sword * UnitStats.defense_cavalry("sword"))
        KDef = KDef + (T_Axe * UnitStats.defense_cavalry("axe"))
        KDef = KDef + (T_Archer * UnitStats.defense_cavalry("archer"))
        KDef = KDef + (T_Scout * UnitStats.defense_cavalry("spy"))
        KDef = KDef + (T_LKav * UnitStats.defense_cavalry("light"))
        KDef = KDef + (T_SKav * UnitStats.defense_cavalry("marcher"))
        KDef = KDef + (T_HKav * UnitStats.defense_cavalry("heavy"))
        KDef = KDef + (T_Ram * UnitStats.defense_cavalry("ram"))
        KDef = KDef + (T_Cat * UnitStats.defense_cavalry("catapult"))
        KDef = KDef + (T_Paladin * UnitStats.defense_cavalry("knight"))
        KDef = KDef + (T_Snob * UnitStats.defense_cavalry("snob"))
        TCDef.Text = KDef

        ' Carry sums the same way, but nothing later in this handler reads TCarry.
        Dim CCarry As Long = 0
        CCarry = CCarry + (T_Spear * UnitStats.carry("spear"))
        CCarry = CCarry + (T_Sword * UnitStats.carry("sword"))
        CCarry = CCarry + (T_Axe * UnitStats.carry("axe"))
        CCarry = CCarry + (T_Archer * UnitStats.carry("archer"))
        CCarry = CCarry + (T_Scout * UnitStats.carry("spy"))
        CCarry = CCarry + (T_LKav * UnitStats.carry("light"))
        CCarry = CCarry + (T_SKav * UnitStats.carry("marcher"))
        CCarry = CCarry + (T_HKav * UnitStats.carry("heavy"))
        CCarry = CCarry + (T_Ram * UnitStats.carry("ram"))
        CCarry = CCarry + (T_Cat * UnitStats.carry("catapult"))
        CCarry = CCarry + (T_Paladin * UnitStats.carry("knight"))
        CCarry = CCarry + (T_Snob * UnitStats.carry("snob"))
        TCarry.Text = CCarry

        ' BuildTime is reused for all three buildings. Kaserne and Stall copy it before each reset,
        ' so those copies must stay ahead of the resets.
        Dim BuildTime As Long = 0
        ' The first group uses stage 25 for spear, sword, axe and archer. Each unit time is
        ' rounded by CalcBuildTime before it is multiplied by the count. With a rounded 66, for
        ' example, three units give 198.
        BuildTime = BuildTime + (T_Spear * CalcBuildTime(UnitStats.build_time("spear"), 25))
        BuildTime = BuildTime + (T_Sword * CalcBuildTime(UnitStats.build_time("sword"), 25))
        BuildTime = BuildTime + (T_Axe * CalcBuildTime(UnitStats.build_time("axe"), 25))
        BuildTime = BuildTime + (T_Archer * CalcBuildTime(UnitStats.build_time("archer"), 25))
        Kaserne = BuildTime
        TBuildTime1.Text = FormatTime(BuildTime) & " (dd:hh:mm:ss)"

        BuildTime = 0
        ' The second group uses stage 20 for spy, light, marcher and heavy. Knight and snob are in
        ' no build-time group.
        BuildTime = BuildTime + (T_Scout * CalcBuildTime(UnitStats.build_time("spy"), 20))
        BuildTime = BuildTime + (T_LKav * CalcBuildTime(UnitStats.build_time("light"), 20))
        BuildTime = BuildTime + (T_SKav * CalcBuildTime(UnitStats.build_time("marcher"), 20))
        BuildTime = BuildTime + (T_HKav * CalcBuildTime(UnitStats.build_time("heavy"), 20))
        Stall = BuildTime
        TBuildTime2.Text = FormatTime(BuildTime) & " (dd:hh:mm:ss)"

        BuildTime = 0
        ' The ram and catapult group uses stage 15. It is only displayed and is not copied into
        ' Kaserne or Stall, so it has no effect on the build-time rating.
        BuildTime = BuildTime + (T_Ram * CalcBuildTime(UnitStats.build_time("ram"), 15))
        BuildTime = BuildTime + (T_Cat * CalcBuildTime(UnitStats.build_time("catapult"), 15))
        TBuildTime3.Text = FormatTime(BuildTime) & " (dd:hh:mm:ss)"

        ' WorkTime covers only the first two groups. When both are 0, the whole build-time section
        ' is skipped, which also avoids dividing by zero.
        Dim WorkTime As Long = Kaserne + Stall
        If Not WorkTime = 0 Then
            TRating.Text = TRating.Text & "Bauzeitbewertung: " & vbNewLine
            ' The shares are computed with floating division. Since the two shares add to 100, at
            ' most one can exceed 55. Example: Kaserne 300 and Stall 200 give 60 percent, so the
            ' first message is chosen.
            If (Kaserne / WorkTime * 100) > 55 Then
                TRating.Text = TRating.Text & "Kaserne baut zu lange!"
            ElseIf (Stall / WorkTime * 100) > 55 Then
                TRating.Text = TRating.Text & "Stall baut zu lange!"
            Else
                TRating.Text = TRating.Text & "Ausgewogen"
            End If
            TRating.Text = TRating.Text & vbNewLine & "-------------------------" & vbNewLine
        End If

        ' Multiplying each Text by 1 forces numeric conversion first; adding two strings with +
        ' would concatenate them instead of summing.
        Dim DefGes As Long = TDef.Text * 1 + TCDef.Text * 1 + TADef.Text * 1
        If Not DefGes = 0 Then
            TRating.Text = TRating.Text & "Deffbewertung: " & vbNewLine
            ' The first share above 40 percent wins, checked in the order infantry, archer,
            ' cavalry. With 450, 450 and 100 the total is 1000; infantry is 45 percent and is
            ' reported, even though archer is also 45 percent.
            If (TDef.Text / DefGes * 100) > 40 Then
                TRating.Text = TRating.Text & "Überwiegend Infantrie-Deff"
            ElseIf (TADef.Text / DefGes * 100) > 40 Then
                TRating.Text = TRating.Text & "Überwiegend Bogen-Deff"
            ElseIf (TCDef.Text / DefGes * 100) > 40 Then
                TRating.Text = TRating.Text & "Überwiegend Kavalerie-Deff"
            Else
                TRating.Text = TRating.Text & "Ausgewogen"
            End If
            TRating.Text = TRating.Text & vbNewLine & "-------------------------" & vbNewLine
        End If

        ' Total cost covers only wood, stone and iron; the population total in TCostPeople is not
        ' part of this rating.
        Dim Kosteninsgesamt As Long = TCostWood.Text * 1 + TCostStone.Text * 1 + TCostIron.Text * 1

        If Not Kosteninsgesamt = 0 Then
            TRating.Text = TRating.Text & "Baukostenbewertung: " & vbNewLine
            ' The test is strictly greater than 40, so an exact 40 percent share does not count.
            ' Example: 400 wood, 300 stone and 300 iron give "Ausgewogen".
            If (TCostWood.Text / Kosteninsgesamt * 100) > 40 Then
                TRating.Text = TRating.Text & "Überwiegend Holz"
            ElseIf (TCostStone.Text / Kosteninsgesamt * 100) > 40 Then
                TRating.Text = TRating.Text & "Überwiegend Lehm"
            ElseIf (TCostIron.Text / Kosteninsgesamt * 100) > 40 Then
                TRating.Text = TRating.Text & "Überwiegend Eisen"
            Else
                TRating.Text = TRating.Text & "Ausgewogen"
            End If
            TRating.Text = TRating.Text & vbNewLine & "-------------------------" & vbNewLine
        End If

        ' This line is appended unconditionally. With all counts at 0, every section is skipped
        ' and this line is the whole rating.
        TRating.Text = TRating.Text & "Rated by the DSUnitCalculator"

    End Sub

    ''' <summary>
    ''' Both parameters and the return value are untyped Object, so the arithmetic is late-bound.
    ''' The per-unit time is scaled by R and rounded to a whole number.
    ''' </summary>
    Private Function CalcBuildTime(ByVal time, ByVal stage)
        Dim BaseFactor As Double = 0.665
        Dim StageFactor As Double = 0.94355
        ' R equals BaseFactor times StageFactor raised to stage. StageFactor is below 1, so a
        ' higher stage gives a smaller R. At stage 0, R is exactly 0.665.
        Dim R As Double = BaseFactor * StageFactor ^ stage

        ' Math.Round uses banker's rounding by default. Example: stage 0 and time 100 give 66.5,
        ' which rounds to 66 rather than 67.
        CalcBuildTime = Math.Round(R * time)
    End Function

    ''' <summary>
    ''' Builds a dd:hh:mm:ss string from a second count, padding each field to at least two digits.
    ''' </summary>
    Private Function FormatTime(ByVal InSeconds As Double)
        Dim retVal As String
        Dim nMinutes As Long
        Dim nHours As Integer
        Dim nDays As Integer
        Dim nMinutesLeft As Integer
        Dim nSeconds As Integer


        ' Whole minutes are computed first; hours and leftover minutes are both derived from them.
        ' Example: 90061 seconds gives 1501 minutes.
        nMinutes = Math.Floor(InSeconds / 60)


        ' This equals nMinutes / 60 floored. For 1501 minutes that is floor(25.0166), which is 25
        ' hours.
        nHours = Math.Floor(nMinutes * 60 / 3600)

        nMinutesLeft = Math.Floor(nMinutes) - nHours * 60

        ' Seconds come straight from the input. For 90061 this is 1, and with 1 leftover minute
        ' the result is "00:25:01:01".
        nSeconds = InSeconds Mod 60
        retVal = ""
        nDays = 0
        ' Days are split off only when hours exceed 36; up to 36 hours stay in the hour field.
        ' Example: 40 hours becomes 1 day and 16 hours, giving "01:16:..." in the output.
        If nHours > 36 Then
            nDays = Math.Floor(nHours / 24)
            nHours = nHours - (nDays * 24)
        End If
        ' A day count of 10 or more is written without padding, so that field can grow beyond two
        ' digits.
        If nDays < 10 Then
            retVal = retVal & "0" & nDays & ":"
        Else
            retVal = retVal & nDays & ":"
        End If
        If nHours < 10 Then
            retVal = retVal & "0" & nHours & ":"
        Else
            retVal = retVal & nHours & ":"
        End If
        If nMinutesLeft < 10 Then
            retVal = retVal & "0" & nMinutesLeft & ":"
        Else
            retVal = retVal & nMinutesLeft & ":"
        End If
        If nSeconds < 10 Then
            retVal = retVal & "0" & nSeconds
        Else
            retVal = retVal & nSeconds
        End If
        FormatTime = retVal
    End Function

    ''' <summary>
    ''' Fills the blank count boxes with 0 when the form first appears, so the boxes show 0 before
    ''' the first calculation.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AntiEmpty()

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens a fixed web address by handing the string to Process.Start.
        System.Diagnostics.Process.Start("http://dstools.zallerio.net")
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closes this form, then ends the application's message loop.
        Me.Close()
        Application.Exit()
    End Sub

    Private Sub CreditsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditsToolStripMenuItem.Click
        ' Shows a fixed credits text in a message box titled "Credits".
        MessageBox.Show("Copyright 2009 by Alexander Quanoza", "Credits")
    End Sub
End Class
