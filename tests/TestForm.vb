''' <summary>Opens frmMain as the program does, on an empty data file, with a small tip round.</summary>
Module TestForm

    Public ReadOnly DataFile As String = IO.Path.Combine(Application.StartupPath, "dsBuLiDB.xml")

    Public Function Open() As frmMain
        IO.File.Delete(DataFile)
        Return Show()
    End Function

    Public Function Show() As frmMain
        Dim frm As New frmMain
        frm.Show()
        ' Mono's DataGridView answers a row added to an empty list from outside with an empty row
        ' of its own in its new-row line, so the tests add through the binding sources alone.
        For Each dgv In {frm.dgvStammTipgeber, frm.dgvStammTeam, frm.dgvStammSpieltag, frm.dgvStammBegegnung}
            dgv.AllowUserToAddRows = False
        Next
        Return frm
    End Function

    ''' <summary>
    ''' Four Tippgeber, teams A, B, C and matchdays 1 (ID -1) and 2 (ID -2), loaded from the data file
    ''' as at the program's start; matchday 1 is current in Stammdaten.
    ''' </summary>
    Public Function OpenWithRound() As frmMain
        Dim ds As New dsBuLiDB
        For Each vorname In {"Anna", "Bernd", "Carla", "Dirk"}
            ds.Tippgeber.AddTippgeberRow(vorname, "Muster")
        Next
        For Each name In {"A", "B", "C"}
            ds.team.AddteamRow(name)
        Next
        ds.Spieltag.AddSpieltagRow(1)
        ds.Spieltag.AddSpieltagRow(2)
        ds.WriteXml(DataFile)
        Return Show()
    End Function

    ''' <summary>Fixture A : B with result 1:0: Carla tipped 1:0 (2 points), Bernd 2:0 (1 point).</summary>
    Public Sub Score(frm As frmMain)
        Dim fixture = AddFixture(frm, "A", "B")
        SetTip(frm, "Carla", fixture, 1, 0)
        SetTip(frm, "Bernd", fixture, 2, 0)
        EnterResult(frm, fixture, 1, 0)
    End Sub

    Public Function Team(frm As frmMain, name As String) As dsBuLiDB.teamRow
        Return frm.DsBuLiDB.team.First(Function(t) t.Name = name)
    End Function

    ''' <summary>Adds a fixture through the Stammdaten grid's source, as a new grid row does.</summary>
    Public Function AddFixture(frm As frmMain, heim As String, gast As String) As dsBuLiDB.BegegnungRow
        Dim view = DirectCast(frm.bsStammSTB.AddNew(), DataRowView)
        view("TeamHeimID") = Team(frm, heim).ID
        view("TeamGastID") = Team(frm, gast).ID
        view.EndEdit()
        Return DirectCast(view.Row, dsBuLiDB.BegegnungRow)
    End Function

    ''' <summary>Enters a result through the Ergebnisse grid's source.</summary>
    Public Sub EnterResult(frm As frmMain, fixture As dsBuLiDB.BegegnungRow, heim As Integer, gast As Integer)
        Dim bs = frm.bsErgBegegnung
        bs.Position = bs.Find("ID", fixture.ID)
        Dim view = DirectCast(bs.Current, DataRowView)
        view("ErgHeim") = heim
        view("ErgGast") = gast
        bs.EndEdit()
    End Sub

    Public Sub SetTip(frm As frmMain, vorname As String, fixture As dsBuLiDB.BegegnungRow, heim As Integer, gast As Integer)
        Dim row = Tip(vorname, fixture)
        row.TorHeim = heim
        row.TorGast = gast
    End Sub

    Public Function Tip(vorname As String, fixture As dsBuLiDB.BegegnungRow) As dsBuLiDB.TipRow
        Return fixture.GetTipRows().First(Function(t) t.TippgeberRow.Vorname = vorname)
    End Function

    ''' <summary>
    ''' Does act while a timer closes every other form that comes up, waiting up to a minute for one
    ''' (an answer from a background task); gives "title: text" of each box it closed.
    ''' </summary>
    Public Function MessageBoxes(frm As frmMain, act As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using dismiss As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler dismiss.Tick, Sub()
                                         For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot frm).ToList()
                                             ' Mono's message box keeps its text in this field and draws it itself.
                                             shown.Add(box.Text & ": " & CStr(box.GetType().GetField("msgbox_text",
                                                 Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                             box.Close()
                                         Next
                                     End Sub
            act()
            Dim timeLimit = Date.Now.AddSeconds(60)
            While shown.Count = 0 AndAlso Date.Now < timeLimit
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
        End Using
        Return shown
    End Function

End Module
