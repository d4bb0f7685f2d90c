''' <summary>
''' The jobs of the main window, driven as a user would: the form is shown, text is typed into
''' its boxes and its button and menu items are clicked.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' The rating text ends with this line, and with every unit count at zero it is the whole text.
    ''' </summary>
    Private Shared ReadOnly Closing As String = "Rated by the DSUnitCalculator"

    ' Shows a Form1, lets fill type the unit counts and clicks Rechne.
    Private Shared Function Calculated(ByVal fill As Action(Of Form1)) As Form1
        ' The form is shown before fill runs, so fill types over boxes that already hold their
        ' starting 0 and only has to set the counts it needs.
        Dim f As New Form1
        f.Show()
        fill(f)
        ' The caller owns the returned form and must dispose it.
        f.Calculate.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Rating disposes the form and keeps only the rating text, for tests that check nothing else.
    ''' </summary>
    Private Shared Function Rating(ByVal fill As Action(Of Form1)) As String
        Using f = Calculated(fill)
            Return f.TRating.Text
        End Using
    End Function

    <Fact>
    Public Sub Start_ShowsZeroInEveryUnitBox()
        Using f As New Form1
            f.Show()
            For Each box In New TextBox() {f.TUnitSpear, f.TUnitSword, f.TUnitAxe, f.TUnitArcher, f.TUnitSpy, f.TUnitLight,
                                           f.TUnitMarcher, f.TUnitHeavy, f.TUnitRam, f.TUnitCatapult, f.TUnitSnob, f.TUnitKnight}
                Assert.Equal("0", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Rechne_FillsTotalsBuildTimesAndRating()
        Using f = Calculated(Sub(x)
                                 x.TUnitSpear.Text = "100"
                                 x.TUnitLight.Text = "10"
                             End Sub)
            ' People cost is one per spear and four per light cavalry (7 spears give 7 below), so
            ' 100 + 10 × 4 = 140.
            Assert.Equal({"140", "6250", "4000", "3500", "2300", "1800", "2300", "4900", "3300"},
                         {f.TCostPeople.Text, f.TCostWood.Text, f.TCostStone.Text, f.TCostIron.Text,
                          f.TAtt.Text, f.TDef.Text, f.TADef.Text, f.TCDef.Text, f.TCarry.Text})
            ' 100 spears take 15900 s, which is 4 h 25 min. 10 light cavalry take 3740 s, which is
            ' 1 h 2 min 20 s. With no workshop units the third time stays zero.
            Assert.Equal("00:04:25:00 (dd:hh:mm:ss)", f.TBuildTime1.Text)
            Assert.Equal("00:01:02:20 (dd:hh:mm:ss)", f.TBuildTime2.Text)
            Assert.Equal("00:00:00:00 (dd:hh:mm:ss)", f.TBuildTime3.Text)
            ' The barracks needs about four times the stable's time, so the barracks is flagged.
            Assert.Contains("Kaserne baut zu lange!", f.TRating.Text)
            Assert.Contains("Überwiegend Kavalerie-Deff", f.TRating.Text)
            Assert.Contains("Überwiegend Holz", f.TRating.Text)
            Assert.EndsWith(Closing, f.TRating.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Rechne_PutsZeroIntoAnEmptyBox()
        Using f = Calculated(Sub(x)
                                 ' The calculation writes 0 back into the emptied box and still
                                 ' counts the other boxes.
                                 x.TUnitSword.Text = ""
                                 x.TUnitSpear.Text = "7"
                             End Sub)
            Assert.Equal("0", f.TUnitSword.Text)
            Assert.Equal("7", f.TCostPeople.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Credits_ShowsTheCopyright()
        Dim title As String = Nothing
        Dim message As String = Nothing
        Using f As New Form1, closer As New Timer With {.Interval = 200}
            f.Show()
            ' The message box is modal: the timer ticks in its loop, reads it and closes it.
            AddHandler closer.Tick,
                Sub()
                    ' The newest open form is taken as the message box. Until it opens, that form
                    ' is f itself and the tick waits for the next one.
                    Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                    If box Is f Then Return
                    closer.Stop()
                    title = box.Text
                    ' The message text is read through the box's non-public UIAMessage property by
                    ' reflection.
                    message = box.GetType().GetProperty("UIAMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                    box.Close()
                End Sub
            closer.Start()
            ' PerformClick returns only after the tick closes the box, so title and message are
            ' set before the asserts below.
            f.CreditsToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("Credits", title)
        Assert.Equal("Copyright 2009 by Alexander Quanoza", message)
    End Sub

    <Fact>
    Public Sub Beenden_ClosesTheWindow()
        ' There is no Using block here, because the menu item is expected to close the form, and
        ' IsDisposed checks that it did.
        Dim f As New Form1
        f.Show()
        f.BeendenToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub BuildTimeRating_FlagsTheStableOrFindsItBalanced()
        ' With only light cavalry the barracks time is zero, so the stable is the one flagged.
        Assert.Contains("Stall baut zu lange!", Rating(Sub(f) f.TUnitLight.Text = "100"))
        ' 100 spears take 15900 s, 42 light cavalry 15708 s: about half each.
        Dim balanced = Rating(Sub(f)
                                  f.TUnitSpear.Text = "100"
                                  f.TUnitLight.Text = "42"
                              End Sub)
        Assert.Contains("Bauzeitbewertung: " & vbNewLine & "Ausgewogen", balanced)
    End Sub

    <Fact>
    Public Sub DefenceRating_TestsInfantryThenArcherThenBalanced()
        ' A single unit is enough, since each rating compares shares of the totals.
        Assert.Contains("Überwiegend Infantrie-Deff", Rating(Sub(f) f.TUnitSword.Text = "1"))
        Assert.Contains("Überwiegend Bogen-Deff", Rating(Sub(f) f.TUnitMarcher.Text = "1"))
        ' Catapults defend 100/100/50: no share is above 40 %.
        Assert.Contains("Deffbewertung: " & vbNewLine & "Ausgewogen", Rating(Sub(f) f.TUnitCatapult.Text = "1"))
    End Sub

    <Fact>
    Public Sub CostRating_TestsClayThenIronThenBalanced()
        ' A catapult's cost leans toward clay, heavy cavalry toward iron, and a snob's cost has no
        ' leading share.
        Assert.Contains("Überwiegend Lehm", Rating(Sub(f) f.TUnitCatapult.Text = "1"))
        Assert.Contains("Überwiegend Eisen", Rating(Sub(f) f.TUnitHeavy.Text = "1"))
        Assert.Contains("Baukostenbewertung: " & vbNewLine & "Ausgewogen", Rating(Sub(f) f.TUnitSnob.Text = "1"))
    End Sub

    <Fact>
    Public Sub Rechne_WritesOnlyTheClosingLineWhenAllIsZero()
        Assert.Equal(Closing, Rating(Sub(f)
                                     End Sub))
    End Sub

    <Fact>
    Public Sub Workshop_TimesRamsAtStage15OutsideTheBuildTimeRating()
        ' 10 rams take 13350 s, which is 3 h 42 min 30 s, yet the rating gets no build time
        ' section.
        Using f = Calculated(Sub(x) x.TUnitRam.Text = "10")
            Assert.Equal("00:03:42:30 (dd:hh:mm:ss)", f.TBuildTime3.Text)
            Assert.DoesNotContain("Bauzeitbewertung", f.TRating.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BuildTime_SplitsDaysOffAbove36Hours()
        ' 1000 spears take 159000 s, which is 44 h 10 min, and the 44 h are shown as 1 day 20 h.
        Using f = Calculated(Sub(x) x.TUnitSpear.Text = "1000")
            Assert.Equal("01:20:10:00 (dd:hh:mm:ss)", f.TBuildTime1.Text)
        End Using
    End Sub

End Class
