<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test writes or deletes the one data file in the program folder, and MessageBoxes closes
''' every other open form, so the tests run one after another, as the assembly attribute sets.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub Start_ShowsFourTabsAndAllMatchdays()
        ' Open deletes the data file first, so the form starts on an empty store.
        Using frm = TestForm.Open()
            Assert.True(frm.Visible)
            Assert.Equal({"Ranglisten", "Tips eintragen", "Ergebnisse eintragen", "Stammdaten"},
                         frm.tpBuLi.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            ' Both matchday lists are filled even on an empty store: 35 entries, the first being
            ' the show-all entry.
            For Each lv In {frm.lvSpieltag, frm.lvErgSpieltag}
                Assert.Equal(35, lv.Items.Count)
                Assert.Equal("alle anzeigen", lv.Items(0).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NewFixture_GivesEveryTippgeberAnEmptyTip_DuplicateGetsRowError()
        ' OpenWithRound gives four Tippgeber, teams A, B and C, and matchdays 1 (ID -1) and 2 (ID
        ' -2), with matchday 1 current.
        Using frm = TestForm.OpenWithRound()
            ' A new fixture gets one tip per Tippgeber: -1 goals for the empty tip, 0 points, and
            ' SpieltagID -1, the matchday current in Stammdaten.
            Dim fixture = TestForm.AddFixture(frm, "A", "B")
            Dim tips = fixture.GetTipRows()
            Assert.Equal({"Anna", "Bernd", "Carla", "Dirk"}, tips.Select(Function(t) t.TippgeberRow.Vorname).OrderBy(Function(n) n))
            Assert.All(tips, Sub(t)
                                 Assert.Equal({-1, -1, 0, -1}, {t.TorHeim, t.TorGast, t.Punkte, t.SpieltagID})
                             End Sub)

            ' The same pairing again keeps the row but marks it with a row error and gives it no
            ' tips, so the Tip table stays at 4.
            Dim duplicate = TestForm.AddFixture(frm, "A", "B")
            Assert.Equal("Diese Begegnung ist bereits vorhanden", duplicate.RowError)
            Assert.Empty(duplicate.GetTipRows())
            Assert.Equal(4, frm.DsBuLiDB.Tip.Count)

            ' The reversed pairing B : A counts as a different fixture, so it gets no error and
            ' has its own four tips.
            Dim swapped = TestForm.AddFixture(frm, "B", "A")
            Assert.False(swapped.HasErrors)
            Assert.Equal(4, swapped.GetTipRows().Length)

            ' The first fixture is removed through its binding source, and the next fixture must
            ' still get a tip for each of the four Tippgeber.
            frm.bsStammSTB.Position = frm.bsStammSTB.Find("ID", fixture.ID)
            frm.bsStammSTB.RemoveCurrent()
            Assert.Equal(4, TestForm.AddFixture(frm, "C", "A").GetTipRows().Length)
        End Using
    End Sub

    <Fact>
    Public Sub Result_RescoresTheTipsOnThatFixture()
        ' Result 2:1 traced: Anna's exact 2:1 scores 2, Bernd's 3:0 has the right winner and
        ' scores 1, Carla's 0:0 scores 0, and Dirk, with no tip, scores 0.
        Using frm = TestForm.OpenWithRound()
            Dim fixture = TestForm.AddFixture(frm, "A", "B")
            Dim other = TestForm.AddFixture(frm, "B", "C")
            TestForm.SetTip(frm, "Anna", fixture, 2, 1)
            TestForm.SetTip(frm, "Bernd", fixture, 3, 0)
            TestForm.SetTip(frm, "Carla", fixture, 0, 0)
            ' Anna gives the same 2:1 on the other fixture, which has no result, so it must stay
            ' at 0 points; only the fixture with the result is rescored.
            TestForm.SetTip(frm, "Anna", other, 2, 1)

            TestForm.EnterResult(frm, fixture, 2, 1)

            Assert.Equal({2, 1, 0, 0}, {"Anna", "Bernd", "Carla", "Dirk"}.Select(Function(n) TestForm.Tip(n, fixture).Punkte))
            Assert.Equal(0, TestForm.Tip("Anna", other).Punkte)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingMatchday_ShowsThatMatchdayOnly_ItemZeroAll()
        Using frm = TestForm.OpenWithRound()
            TestForm.AddFixture(frm, "A", "B")
            ' Position 1 makes matchday 2 (ID -2) current, so B : C and C : A fall on it while A :
            ' B stays on matchday 1.
            frm.bsStammSpieltag.Position = 1
            TestForm.AddFixture(frm, "B", "C")
            TestForm.AddFixture(frm, "C", "A")

            ' List item 2 is matchday 2, because item 0 shows all matchdays.
            frm.lvSpieltag.Items(2).Selected = True
            Assert.Equal(2, frm.bsTipTGT.Count)
            Assert.All(frm.bsTipTGT.Cast(Of DataRowView), Sub(v) Assert.Equal(-2, v("SpieltagID")))
            frm.tpBuLi.SelectedTab = frm.tpTGTip
            Assert.Equal({"B : C", "C : A"}, frm.dgvTipFilterTip.Rows.Cast(Of DataGridViewRow).
                         Select(Function(r) r.Cells(frm.DataGridViewTextBoxColumn20.Index).FormattedValue).OrderBy(Function(t) t))
            frm.tpBuLi.SelectedTab = frm.tpStammdaten
            ' The Heim and Gast columns are read as the grid formats them, which is the team
            ' names.
            Assert.Equal({"C", "A"}, {frm.DataGridViewTextBoxColumn8, frm.DataGridViewTextBoxColumn9}.
                         Select(Function(c) frm.dgvStammBegegnung.Rows(1).Cells(c.Index).FormattedValue))
            frm.lvSpieltag.Items(0).Selected = True
            Assert.Equal(3, frm.bsTipTGT.Count)

            ' In the results list item 1 is matchday 1, which holds only A : B.
            frm.lvErgSpieltag.Items(1).Selected = True
            Assert.Equal("A : B", Assert.Single(frm.bsErgBegegnung.Cast(Of DataRowView))("Begegnung"))
            frm.lvErgSpieltag.Items(0).Selected = True
            Assert.Equal(3, frm.bsErgBegegnung.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Rangliste_OrderedByPoints_WinnerShownOnTab()
        Using frm = TestForm.OpenWithRound()
            TestForm.Score(frm)
            ' Another tab is selected first, so that selecting tpListen is a real change of tab
            ' even if it was already shown.
            frm.tpBuLi.SelectedTab = frm.tpStammdaten

            frm.tpBuLi.SelectedTab = frm.tpListen

            Dim rows = frm.dgvRangTG.Rows.Cast(Of DataGridViewRow)
            ' Only the first two names are checked, because Anna and Dirk tie at 0 points.
            Assert.Equal({"Carla", "Bernd"}, rows.Take(2).Select(Function(r) r.Cells(0).Value))
            Assert.Equal({2, 1, 0, 0}, rows.Select(Function(r) r.Cells(1).Value))
            Assert.Equal("Carla", frm.lblWinner.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Speichern_ThenFill_GivesTheSameRound_TheCellBeingTypedIncluded()
        Using frm = TestForm.OpenWithRound()
            TestForm.Score(frm)
            frm.tpBuLi.SelectedTab = frm.tpStammdaten
            ' The new team name is left in the cell's editor and is not committed, so it reaches
            ' the file only if the Speichern click commits it.
            frm.dgvStammTeam.CurrentCell = frm.dgvStammTeam.Rows(2).Cells(0)
            frm.dgvStammTeam.BeginEdit(True)
            frm.dgvStammTeam.EditingControl.Text = "Celle"
            frm.dgvStammTeam.NotifyCurrentCellDirty(True)

            frm.btSpeichern.PerformClick()

            Dim loaded As New dsBuLiDB
            ' Fill reads the file into a fresh dataset and accepts it, so every row must come back
            ' Unchanged.
            FormX.Fill(loaded)
            Assert.Equal({"A", "B", "Celle"}, loaded.team.Select(Function(t) t.Name))
            Assert.Equal(frm.DsBuLiDB.Tippgeber.Select(Function(t) t.Vorname & t.PunkteSum),
                         loaded.Tippgeber.Select(Function(t) t.Vorname & t.PunkteSum))
            Assert.Equal("A : B", loaded.Begegnung.Single().Begegnung)
            Assert.Equal(4, loaded.Tip.Count)
            Assert.All(loaded.Tables.Cast(Of DataTable).SelectMany(Function(t) t.Rows.Cast(Of DataRow)),
                       Sub(r) Assert.Equal(DataRowState.Unchanged, r.RowState))
        End Using
    End Sub

    <Fact>
    Public Sub Closing_WritesTheFile_UnlessARowHasAnError()
        Using frm = TestForm.OpenWithRound()
            Dim written = IO.File.ReadAllText(TestForm.DataFile)
            TestForm.AddFixture(frm, "A", "B")
            ' The duplicate fixture gives a row error, and that error should block the save on
            ' closing.
            TestForm.AddFixture(frm, "A", "B")

            Dim shown = TestForm.MessageBoxes(frm, AddressOf frm.Close)

            Assert.Equal({"Auswahl Fehler: Achtung, Behebe bitte erst den Fehler!"}, shown)
            Assert.True(frm.Visible)
            ' The file must still be exactly what OpenWithRound wrote.
            Assert.Equal(written, IO.File.ReadAllText(TestForm.DataFile))
        End Using
        Using frm = TestForm.OpenWithRound()
            TestForm.AddFixture(frm, "A", "B")

            frm.Close()

            Dim loaded As New dsBuLiDB
            FormX.Fill(loaded)
            Assert.Equal("A : B", loaded.Begegnung.Single().Begegnung)
        End Using
    End Sub

    <Fact>
    Public Sub Update_SaysTheServerCannotBeReached()
        Using frm = TestForm.Open()
            ' The update answer comes from a background task that is posted back to the form, so
            ' MessageBoxes waits up to a minute for the box.
            Dim shown = TestForm.MessageBoxes(frm, AddressOf frm.mnuUpdate.PerformClick)

            Assert.StartsWith("Update: ", Assert.Single(shown))
            ' This is the text for a WebException whose status is not a protocol error.
            Assert.Contains("Der Update-Server ist nicht erreichbar", shown(0))
        End Using
    End Sub

End Class
