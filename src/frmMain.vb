' Main form that loads the dataset, keeps tips and points in step as matches and results are
' edited, and saves on closing unless rows carry errors. Adding a match creates one empty tip per
' tipster, and entering a result rescores every tip of that match. Two list views filter tips and
' results by matchday, the ranking and result grids can be printed or exported, and a menu item
' starts the update check.
Imports System.ComponentModel
Imports nUpdate
Imports nUpdate.Updating
Imports System.Globalization
Imports System.Threading

Public Class frmMain
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any row error, such as a duplicate match, makes HasErrors true, and then closing saves
        ' nothing.
        If Not DsBuLiDB.HasErrors Then
            FormX.Save(DsBuLiDB, Me, True)
        End If
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load

        For Each sc In {scStammMain, scStammTop, scStammBegegnung}
            sc.SplitterWidth = 8
        Next

        ' Mono's grids answer rows loaded into an empty list with an empty new row of their own,
        ' so the Stammdaten grids get their new-row line only once the data is loaded.
        Dim stammGrids = {dgvStammTipgeber, dgvStammTeam, dgvStammSpieltag, dgvStammBegegnung}
        Array.ForEach(stammGrids, Sub(dgv) dgv.AllowUserToAddRows = False)
        FormX.Fill(DsBuLiDB)
        Array.ForEach(stammGrids, Sub(dgv) dgv.AllowUserToAddRows = True)
        ' Loads an external league-table script into the browser control.
        wbBuLiTabelle.DocumentText = "<script type='text/javascript' src='http://www.fussballportal.de/c4u_tab_large.php?liga_id=10'></script>"
        wbBuLiTabelle.Refresh()

        ' Item 0 clears the filter, so the item index of every later entry equals its matchday
        ' number, which the selection handlers rely on.
        lvSpieltag.Items.Add("alle anzeigen", 0)
        lvErgSpieltag.Items.Add("alle anzeigen", 0)

        ' There is one matchday item for each image after the first in the image list, and each
        ' item shows that image.
        For i As Int32 = 1 To ilSpieltag.Images.Count - 1
            lvSpieltag.Items.Add(". Spieltag", i)
            lvErgSpieltag.Items.Add(". Spieltag", i)
        Next

        ' The winner label shows the first cell of the ranking grid's top row, and only when the
        ' grid has rows.
        If dgvRangTG.Rows.Count <> 0 Then
            lblWinner.Text = dgvRangTG.Rows(0).Cells(0).Value.ToString
        End If

    End Sub

    Private Sub btnPressed_Click(sender As Object, e As EventArgs) Handles btSpeichern.Click,
        btnRangPrint.Click, btnRangExport.Click, btnErgPrint.Click, btnErgExport.Click

        ' One handler serves all five buttons and picks the action by comparing the sender with
        ' each button.
        Select Case True
            Case sender Is btSpeichern
                FormX.Save(DsBuLiDB, Me, True)
            Case sender Is btnRangExport
                ExcelExport(dgvRangTG)
            Case sender Is btnRangPrint
                Dim print As New clsPrintAndExport(dgvRangTG)
                print.Print()
            Case sender Is btnErgExport
                ExcelExport(dgvErgBegegnung)
            Case sender Is btnErgPrint
                Dim print As New clsPrintAndExport(dgvErgBegegnung)
                print.Print()
        End Select

    End Sub

    Private Sub bsErgBegegnung_ListChanged(sender As Object, e As ListChangedEventArgs) _
        Handles bsErgBegegnung.ListChanged

        ' Only edits to an existing match rescore it. Each tip of the current match gets its
        ' points recalculated from its stored guess and the new result.
        If e.ListChangedType = ListChangedType.ItemChanged Then

            Dim stbrow As dsBuLiDB.BegegnungRow = bsErgBegegnung.At(Of dsBuLiDB.BegegnungRow)()

            For Each row In stbrow.GetTipRows()
                row.Punkte = PunkteRechnen(row.TorHeim, row.TorGast, stbrow.ErgHeim, stbrow.ErgGast)
            Next

        End If
    End Sub

    Private Sub bsTipTGT_ListChanged(sender As Object, e As ListChangedEventArgs) _
        Handles bsTipTGT.ListChanged

        If e.ListChangedType = ListChangedType.ItemChanged Then

            Dim tiprow As dsBuLiDB.TipRow = bsTipTGT.At(Of dsBuLiDB.TipRow)()
            ' A row still Detached has not reached the table yet, so it takes its match from the
            ' current item of bsTipColTB.
            If tiprow.RowState = DataRowState.Detached Then
                tiprow.BegegnungRow = bsTipColTB.At(Of dsBuLiDB.BegegnungRow)()
            End If

        End If
    End Sub

    Private Sub bsStammSTB_ListChanged(sender As Object, e As ListChangedEventArgs) Handles bsStammSTB.ListChanged

        If e.ListChangedType = ListChangedType.ItemAdded Then

            Dim stbrow As dsBuLiDB.BegegnungRow = bsStammSTB.At(Of dsBuLiDB.BegegnungRow)(e.NewIndex)
            Dim SpielTag As dsBuLiDB.SpieltagRow = bsStammSpieltag.At(Of dsBuLiDB.SpieltagRow)()

            ' A duplicate home/guest pair only gets a RowError, which stops the grid from being
            ' left until it is fixed. Otherwise every tipster gets a tip for the current matchday
            ' with -1:-1 as the not-yet-tipped guess and 0 points.
            If stbrow.RowState = DataRowState.Added Then

                If DsBuLiDB.Begegnung.RowExists(stbrow.TeamHeimID, stbrow.TeamGastID) Then
                    stbrow.RowError = "Diese Begegnung ist bereits vorhanden"
                Else

                    For Each row In DsBuLiDB.Tippgeber
                        DsBuLiDB.Tip.AddTipRow(row, SpielTag, stbrow, -1, -1, 0)
                    Next

                    ' AcceptChanges takes the new match row out of the Added state.
                    stbrow.AcceptChanges()
                End If
            End If
        End If
    End Sub

    Private Sub lvSpieltag_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) _
        Handles lvSpieltag.ItemSelectionChanged
        If e.ItemIndex = 0 Then
            bsTipTGT.Filter = ""
        Else
            ' Matchday IDs are matched as negative numbers. Selecting item 3 gives the filter
            ' "SpieltagID = -3".
            bsTipTGT.Filter = "SpieltagID = -" & e.ItemIndex
        End If
    End Sub

    Private Sub lvErgSpieltag_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) _
        Handles lvErgSpieltag.ItemSelectionChanged
        If e.ItemIndex = 0 Then
            bsErgBegegnung.Filter = ""
        Else
            bsErgBegegnung.Filter = "SpieltagID = -" & e.ItemIndex
        End If
    End Sub

    Private Function PunkteRechnen(TipHeim As Int32, TipGast As Int32, ErgHeim As Int32, ErgGast As Int32) As Int32
        ' Only the home guess is checked for the -1 placeholder, so an untipped match scores 0.
        If TipHeim < 0 Then Return 0
        ' An exact guess scores 2 and a matching tendency scores 1. With a tip of 2:1, a result of
        ' 2:1 gives 2 and a result of 3:1 gives 1. Draws share sign 0, so a tip of 1:1 against a
        ' result of 2:2 gives 1.
        If TipHeim = ErgHeim AndAlso TipGast = ErgGast Then Return 2

        If Math.Sign(TipHeim - TipGast) = Math.Sign(ErgHeim - ErgGast) Then Return 1

        Return 0
    End Function

    Private Sub tpBuLi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tpBuLi.SelectedIndexChanged
        ' The winner label is refreshed each time the lists tab is opened.
        If tpBuLi.SelectedTab.Name = "tpListen" Then

            If dgvRangTG.Rows.Count <> 0 Then
                lblWinner.Text = dgvRangTG.Rows(0).Cells(0).Value.ToString
            End If

        End If
    End Sub

    Private Sub dgvStammBegegnung_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles dgvStammBegegnung.Validating
        If DsBuLiDB.HasErrors Then
            MessageBox.Show("Achtung, Behebe bitte erst den Fehler!", "Auswahl Fehler", MessageBoxButtons.OK)
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvCombo_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) _
        Handles dgvTipFilterTip.CellFormatting, dgvStammBegegnung.CellFormatting
        ' A combo cell shows the DisplayMember of the row whose ValueMember is the cell's value.
        Dim col = TryCast(DirectCast(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If col IsNot Nothing Then
            Dim bs As BindingSource = col.DataSource
            ' Find returns -1 when no row matches, and then the raw value is shown. Setting
            ' FormattingApplied keeps the grid from formatting the value again.
            Dim index As Int32 = bs.Find(col.ValueMember, e.Value)
            If index >= 0 Then
                e.Value = DirectCast(bs(index), DataRowView)(col.DisplayMember)
                e.FormattingApplied = True
            End If
        End If
    End Sub

    Private Sub mnuUpdate_Click(sender As Object, e As EventArgs) Handles mnuUpdate.Click

        Dim mgr As UpdateManager    'Initialize the manager
        mgr = New UpdateManager(New Uri("https://updates.example/Update/BuLi/updates.json"),
                               "<RSAKeyValue><Modulus>YOUR_PUBLIC_KEY_MODULUS</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>",
                               New CultureInfo("de-DE"))
        Dim ui As New UpdaterUI(mgr, SynchronizationContext.Current)
        ui.ShowUserInterface()
    End Sub

End Class
