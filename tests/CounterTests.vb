Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports Pokemon_Legendary_Fail_Counter

' Drives the real Counter form and the program's start. Each test begins with an empty settings store in a
' temporary folder, so no run depends on another and no user's settings are touched.
Public Class CounterTests

    ''' <summary>
    ''' Settings store folder for the whole class; every test deletes it first, so each starts with
    ''' nothing stored.
    ''' </summary>
    Private Shared ReadOnly StoreFolder As String = Path.Combine(Path.GetTempPath(), "PokemonLegendaryFailCounter.Tests")

    Shared Sub New()
        ' The shared constructor runs before any instance constructor, so the store is pointed at
        ' the temporary folder before the first Reload or Save.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", StoreFolder)
    End Sub

    Public Sub New()
        If Directory.Exists(StoreFolder) Then Directory.Delete(StoreFolder, True)
        ' Deleting the folder empties the store on disk, but the shared Default object still holds
        ' the last test's values in memory until Reload reads the now-empty store.
        Settings.Reload()
    End Sub

    Private Shared ReadOnly Property Settings As Global.Pokemon_Legendary_Fail_Counter.My.MySettings
        Get
            ' One shared settings object serves both the tests and every Counter form, so values
            ' set here are the ones the form sees.
            Return Global.Pokemon_Legendary_Fail_Counter.My.MySettings.Default
        End Get
    End Property

    Private Shared Function Open() As Counter
        Dim form As New Counter
        ' The form's settings are read when it is shown, so callers receive a form already filled
        ' from the store.
        form.Show()
        Return form
    End Function

    Private Shared Function Shown(form As Counter) As String()
        ' Order is the creature, the five fail counts, then the total, matching Stored and
        ' StoreValues so arrays compare position by position.
        Return {form.LegendaryList.Text, form.CounterIVs.Text, form.CounterNature.Text, form.CounterFainted.Text, form.CounterWhitedOut.Text, form.CounterShiny.Text, form.TotalFails.Text}
    End Function

    Private Shared Function Stored() As String()
        ' Reloading first makes the array reflect what actually reached the store, not what is
        ' only held in memory.
        Settings.Reload()
        Return {Settings.LegendaryName, Settings.IVs, Settings.Nature, Settings.Fainted, Settings.WhitedOut, Settings.Shiny, Settings.Totals}
    End Function

    Private Shared Sub StoreValues(values As String())
        Settings.LegendaryName = values(0)
        Settings.IVs = values(1)
        Settings.Nature = values(2)
        Settings.Fainted = values(3)
        Settings.WhitedOut = values(4)
        Settings.Shiny = values(5)
        Settings.Totals = values(6)
        ' Without Save the values would stay in memory only, and the reloads in Stored and the
        ' form would not see them.
        Settings.Save()
    End Sub

    ' Clicks Reset and answers its question with the button whose text is the answer.
    Private Shared Sub ResetAnswering(form As Counter, answer As String)
        ' The timer is started before the click because the click does not return until the
        ' question is answered, so only its Tick can press the button.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each question As Form In Application.OpenForms
                                       For Each button In question.Controls.OfType(Of Button)()
                                           If button.Text = answer Then
                                               ' Stopping before the click keeps a later tick from
                                               ' pressing a button a second time.
                                               timer.Stop()
                                               button.PerformClick()
                                               Return
                                           End If
                                       Next
                                   Next
                               End Sub
        timer.Start()
        Try
            form.ResetCounter.PerformClick()
        Finally
            ' Disposing in Finally stops the timer even if the click throws.
            timer.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithTheCounterAsItsMainForm()
        Dim application As New Global.Pokemon_Legendary_Fail_Counter.My.MyApplication
        Dim mainForm As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   ' Run only returns once the main form closes, so the tick
                                   ' records that form and closes it after about 100 ms.
                                   mainForm = application.ApplicationContext.MainForm
                                   mainForm.Close()
                               End Sub
        timer.Start()
        Try
            application.Run(New String() {})
        Finally
            timer.Dispose()
        End Try
        Assert.IsType(Of Counter)(mainForm)
    End Sub

    <Fact>
    Public Sub EachFailButtonCountsItsOwnKindAndEverythingIsSaved()
        Using form = Open()
            ' With no stored creature the first list entry is chosen.
            Assert.Equal({"Articuno", "0", "0", "0", "0", "0", "0"}, Shown(form))
            Dim buttons = {form.FailIVs, form.FailNature, form.FailFainted, form.FailWhitedOut, form.FailShiny}
            ' Kind k is clicked k + 1 times, giving counts 1 to 5 and a total of 1 + 2 + 3 + 4 + 5
            ' = 15.
            For kind = 0 To 4
                For click = 0 To kind
                    buttons(kind).PerformClick()
                Next
            Next
            Assert.Equal({"Articuno", "1", "2", "3", "4", "5", "15"}, Shown(form))
        End Using
        ' Checked after the form is disposed, so the counts were saved as they changed.
        Assert.Equal({"Articuno", "1", "2", "3", "4", "5", "15"}, Stored())
    End Sub

    <Fact>
    Public Sub ChoosingACreatureSavesItWithTheCounts()
        Using form = Open()
            form.FailNature.PerformClick()
            ' Choosing a creature is the only change before closing, so the reopened form shows
            ' the Nature count only if this choice saved it.
            form.LegendaryList.SelectedItem = "Raikou"
        End Using
        Settings.Reload()
        Using form = Open()
            Assert.Equal({"Raikou", "0", "1", "0", "0", "0", "1"}, Shown(form))
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsTheCountsOnlyWhenAnsweredYes()
        Dim counts = {"Lugia", "2", "1", "0", "3", "1", "7"}
        StoreValues(counts)
        Using form = Open()
            ' Answering No must leave both the display and the store as they were.
            ResetAnswering(form, "No")
            Assert.Equal(counts, Shown(form))
            Assert.Equal(counts, Stored())
            ResetAnswering(form, "Yes")
            Assert.Equal({"Lugia", "0", "0", "0", "0", "0", "0"}, Shown(form))
        End Using
        Assert.Equal({"Lugia", "0", "0", "0", "0", "0", "0"}, Stored())
    End Sub

    <Fact>
    Public Sub ReopeningShowsWhatIsStoredAndSavesNothingWhileLoading()
        ' The Total is shown as stored, not recomputed from the five counts.
        Dim counts = {"Mew", "3", "1", "0", "2", "0", "9"}
        ' The five counts add to 6 while the stored total is 9, so a shown 9 proves the total is
        ' read rather than summed.
        StoreValues(counts)
        Settings.Reload()
        Using form = Open()
            Assert.Equal(counts, Shown(form))
        End Using
        ' Choosing the stored creature during Load must not save the designer's zeros over the counts.
        Assert.Equal(counts, Stored())
    End Sub
End Class
