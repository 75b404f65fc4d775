''' <summary>
''' Keeps five separate failure tallies for a chosen legendary, each shown as label text, plus their
''' sum, and preserves them across runs in My.Settings. Each fail button adds one to its own tally,
''' recomputes the total from all five, then writes the selection and every tally to settings and
''' saves. Loading restores the saved values while the Loading label reads "True", which the list's
''' change handler checks so that restoring the selection does not save midway. Reset asks for
''' confirmation, zeroes every tally and saves the same way.
''' </summary>
Public Class Counter

    Private Sub FailIVs_Click(sender As System.Object, e As System.EventArgs) Handles FailIVs.Click
        ' The + operator converts the label text to a number and the result is stored back as
        ' text, so "4" becomes "5".
        CounterIVs.Text = CounterIVs.Text + 1
        ' The total is recomputed from all five labels rather than incremented; Val reads a
        ' leading number and gives 0 for text without one. For example, with tallies 4, 2, 0, 0, 0
        ' after this click the total shows 6.
        TotalFails.Text = Val(CounterIVs.Text) + Val(CounterNature.Text) + Val(CounterFainted.Text) + Val(CounterWhitedOut.Text) + Val(CounterShiny.Text)
        ' Every field is written, not only the one that changed, so the saved settings match what
        ' the form shows; Save then commits them.
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub

    Private Sub FailNature_Click(sender As System.Object, e As System.EventArgs) Handles FailNature.Click
        CounterNature.Text = CounterNature.Text + 1
        TotalFails.Text = Val(CounterIVs.Text) + Val(CounterNature.Text) + Val(CounterFainted.Text) + Val(CounterWhitedOut.Text) + Val(CounterShiny.Text)
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub

    Private Sub FailFainted_Click(sender As System.Object, e As System.EventArgs) Handles FailFainted.Click
        CounterFainted.Text = CounterFainted.Text + 1
        TotalFails.Text = Val(CounterIVs.Text) + Val(CounterNature.Text) + Val(CounterFainted.Text) + Val(CounterWhitedOut.Text) + Val(CounterShiny.Text)
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub

    Private Sub FailWhitedOut_Click(sender As System.Object, e As System.EventArgs) Handles FailWhitedOut.Click
        CounterWhitedOut.Text = CounterWhitedOut.Text + 1
        TotalFails.Text = Val(CounterIVs.Text) + Val(CounterNature.Text) + Val(CounterFainted.Text) + Val(CounterWhitedOut.Text) + Val(CounterShiny.Text)
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub

    Private Sub FailShiny_Click(sender As System.Object, e As System.EventArgs) Handles FailShiny.Click
        CounterShiny.Text = CounterShiny.Text + 1
        TotalFails.Text = Val(CounterIVs.Text) + Val(CounterNature.Text) + Val(CounterFainted.Text) + Val(CounterWhitedOut.Text) + Val(CounterShiny.Text)
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub

    Private Sub Counter_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Flag read by LegendaryList_SelectedIndexChanged: changing the selection below raises
        ' that event, and without the flag it would save before the counters are restored,
        ' overwriting the stored tallies with the labels' current text.
        Loading.Text = "True"
        ' With no saved name the first list entry is chosen; otherwise the saved name is restored
        ' as the list text.
        If My.Settings.LegendaryName = "" Then
            LegendaryList.SelectedIndex = 0
        Else
            LegendaryList.Text = My.Settings.LegendaryName
        End If
        CounterIVs.Text = My.Settings.IVs
        CounterNature.Text = My.Settings.Nature
        CounterFainted.Text = My.Settings.Fainted
        CounterWhitedOut.Text = My.Settings.WhitedOut
        CounterShiny.Text = My.Settings.Shiny
        ' The total comes from its saved value, not recomputed from the five tallies.
        TotalFails.Text = My.Settings.Totals
        Loading.Text = ""
    End Sub

    Private Sub ResetCounter_Click(sender As System.Object, e As System.EventArgs) Handles ResetCounter.Click
        ' Answering No leaves the counters and settings untouched.
        If MsgBox("Are you sure you wish to reset the counters?", MsgBoxStyle.YesNo, "Legendary Fail Counter") = vbNo Then Exit Sub
        CounterIVs.Text = 0
        CounterNature.Text = 0
        CounterFainted.Text = 0
        CounterWhitedOut.Text = 0
        CounterShiny.Text = 0
        TotalFails.Text = 0
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub

    Private Sub LegendaryList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LegendaryList.SelectedIndexChanged
        ' Skipped during loading; otherwise a new selection is saved along with the current
        ' tallies, which are not reset when the selection changes.
        If Loading.Text = "True" Then Exit Sub
        My.Settings.LegendaryName = LegendaryList.Text
        My.Settings.IVs = CounterIVs.Text
        My.Settings.Nature = CounterNature.Text
        My.Settings.Fainted = CounterFainted.Text
        My.Settings.WhitedOut = CounterWhitedOut.Text
        My.Settings.Shiny = CounterShiny.Text
        My.Settings.Totals = TotalFails.Text
        My.Settings.Save()
    End Sub
End Class
