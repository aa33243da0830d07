' Tracks exams with their grades and credits in an OleDb table named Personal, and handles the
' main form's events. The three year lists in Carriera are filled from Personal. The context menu
' and label edits write each change to Personal through EseguiSuPersonal, then update the matching
' ListViewItem, whose Tag holds the row ID. Statistics and the degree-mark list are rebuilt from
' Personal whenever their tab is entered. The degree mark is CalcoloM's weighted mean, leaving out
' the exams recorded in tableelim, times the sum of four factors. Grades are stored as 0 for not
' passed, 1 for Idoneo and 31 for 30 e Lode.
Imports System.Data.OleDb

Partial Public Class FrmMain : Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Weighted mean on a 110 scale of every exam with Voto above 1, skipping IDs found in table.
    ''' Each grade is scaled by 110/30 and weighted by its credits. Example: 28 with 6 credits and
    ''' 31 with 9 give (102.667*6 + 110*9) / 15 = 1606 / 15 = 107.067. Returns 0 when no credits
    ''' remain, as with an empty Personal or every exam excluded.
    ''' </summary>
    Private Function CalcoloM(ByVal table As DataTable) As Double 'Calcola M
        Dim DBcmd As OleDbCommand

        Dim cn As New OleDbConnection()
        Dim CreditiTotali As Short = 0

        cn.ConnectionString = ConnString
        cn.Open()

        DBcmd = New OleDbCommand("SELECT * FROM Personal WHERE Voto > 1", cn)
        Dim dr As OleDbDataReader = DBcmd.ExecuteReader()
        Dim row As DataRow
        Dim SommaPesata As Double
        Dim trovato As Boolean
        Dim voto As Short

        Do While dr.Read()
            voto = dr("Voto")
            ' 30 e Lode is stored as 31 but scores as 30 here.
            If dr("Voto") = 31 Then
                voto = voto - 1
            End If

            trovato = False
            ' Scans the whole exclusion table for each exam; a matching ID anywhere marks the exam
            ' as excluded.
            For Each row In table.Rows
                If row("ID") = dr("ID") Then
                    trovato = True
                End If
            Next

            If trovato = False Then
                SommaPesata = SommaPesata + (voto / 30 * 110) * dr("Crediti")
                CreditiTotali = CreditiTotali + dr("Crediti")
            End If
        Loop
        dr.Close()
        cn.Close()

        If CreditiTotali = 0 Then
            Return 0
        End If
        Return (SommaPesata / CreditiTotali)
    End Function

    ''' <summary>
    ''' ItemCheck fires before the box changes, so e.NewValue is the requested state, and setting it
    ''' back to Unchecked refuses the check. The excluded credits are capped at 12 in total, kept in
    ''' CredDaElim alongside the IDs in tableelim.
    ''' </summary>
    Private Sub LstEsamiLaurea_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles LstEsamiLaurea.ItemCheck

        Dim somma As Double 'somma degli ultimi fattori moltiplicativi della formula
        Dim Value As Short

        ' Credits that would be excluded if this check goes through. Example: 9 already excluded
        ' plus a 6-credit exam gives 15, which falls to the rejection branch.
        Value = CredDaElim + CInt(LstEsamiLaurea.Items(e.Index).SubItems(2).Text)
        If e.NewValue = CheckState.Checked And Value <= 12 Then

            Dim row As DataRow
            row = tableelim.NewRow()

            row("ID") = CInt(LstEsamiLaurea.Items(e.Index).Tag)

            ' The exclusion is recorded before the factors are validated, so it stays in effect
            ' even when the mark below ends up as ERRORE.
            tableelim.Rows.Add(row)

            CredDaElim = CredDaElim + CInt(LstEsamiLaurea.Items(e.Index).SubItems(2).Text)

            LblFattoreM.Text = Format(CalcoloM(tableelim), "##0.000")
            LblCredElim.Text = CredDaElim

            Try
                ' The four factors must sum to between 1 and 1,11. CDbl parses with the current
                ' culture, which is why the message asks for a decimal comma, and text that is not
                ' a number raises the InvalidCastException caught below.
                somma = CDbl(TxtAlfa.Text) + CDbl(TxtBeta.Text) + CDbl(TxtGamma.Text) + CDbl(TxtDelta.Text)
                If somma < 1 Or somma > CDbl("1,11") Then
                    MsgBox("Attenzione! Inserire dei valori corretti per i fattori moltiplicativi! Usare la virgola per i valori decimali!", MsgBoxStyle.Exclamation)
                    LblVotoLaurea.Text = "ERRORE"
                    Exit Sub
                End If
                ' The mark is M times the factor sum. Example: 107.067 * 1,05 = 112.420.
                LblVotoLaurea.Text = Format(CalcoloM(tableelim) * (CDbl(TxtAlfa.Text) + CDbl(TxtBeta.Text) + CDbl(TxtGamma.Text) + CDbl(TxtDelta.Text)), "##0.000")
            Catch ex As InvalidCastException
                MsgBox("Attenzione! Inserire dei valori corretti per i fattori moltiplicativi! Usare la virgola per i valori decimali!", MsgBoxStyle.Exclamation)
                LblVotoLaurea.Text = "ERRORE"
                Exit Sub
            End Try

        ElseIf e.NewValue = CheckState.Checked And Value > 12 Then
            MsgBox("Sono stati selezionati esami per più di 12 crediti!", MsgBoxStyle.Exclamation, "Attenzione!")
            ' Putting NewValue back leaves the item unchecked, with nothing added to tableelim or
            ' CredDaElim.
            e.NewValue = CheckState.Unchecked
            Exit Sub
        ElseIf e.NewValue = CheckState.Unchecked Then
            ' The credits are given back before the matching row is searched for.
            CredDaElim = CredDaElim - CInt(LstEsamiLaurea.Items(e.Index).SubItems(2).Text)

            Dim row As DataRow
            For Each row In tableelim.Rows
                If row("ID") = CInt(LstEsamiLaurea.Items(e.Index).Tag) Then
                    ' Removing a row breaks the For Each over tableelim.Rows, so the loop must end
                    ' straight after, through Exit For or one of the Exit Sub lines.
                    tableelim.Rows.Remove(row)
                    LblFattoreM.Text = Format(CalcoloM(tableelim), "##0.000")
                    LblCredElim.Text = CredDaElim
                    Try
                        somma = CDbl(TxtAlfa.Text) + CDbl(TxtBeta.Text) + CDbl(TxtGamma.Text) + CDbl(TxtDelta.Text)
                        If somma < 1 Or somma > CDbl("1,11") Then
                            MsgBox("Attenzione! Inserire dei valori corretti per i fattori moltiplicativi! Usare la virgola per i valori decimali!", MsgBoxStyle.Exclamation)
                            LblVotoLaurea.Text = "ERRORE"
                            Exit Sub
                        End If
                        LblVotoLaurea.Text = Format(CalcoloM(tableelim) * (CDbl(TxtAlfa.Text) + CDbl(TxtBeta.Text) + CDbl(TxtGamma.Text) + CDbl(TxtDelta.Text)), "##0.000")
                    Catch ex As InvalidCastException
                        MsgBox("Attenzione! Inserire dei valori corretti per i fattori moltiplicativi! Usare la virgola per i valori decimali!", MsgBoxStyle.Exclamation)
                        LblVotoLaurea.Text = "ERRORE"
                        Exit Sub
                    End Try
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub LinkEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkEmail.LinkClicked
        Process.Start("mailto:info@esami.example")
    End Sub

    Private Sub BtnNewCdL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewCdL.Click
        Dim NewCdL As Short
        ' Cancel aborts before the selected course is even read.
        Dim result As MsgBoxResult = MsgBox("Confermare il cambio del Corso di Laurea?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Attenzione!")
        If result = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Dim testo As String
        testo = CmbCdL.SelectedItem
        ' With no course picked nothing changes: ModificaCdL would delete every exam.
        If testo = "Ing. Informatica" Then
            ' Codes 1 to 5 are the values matched against the CdL column of EsamiPerCdL in
            ' ModificaCdL.
            NewCdL = 1
        ElseIf testo = "Ing. Elettronica" Then
            NewCdL = 2
        ElseIf testo = "Ing. delle Telecomunicazioni" Then
            NewCdL = 3
        ElseIf testo = "Ing. dell' Automazione" Then
            NewCdL = 4
        ElseIf testo = "Ing. Elettrica" Then
            NewCdL = 5
            MsgBox("Attenzione! Per il C.d.L. in Ing. Elettrica sarà necessario aggiungere gli esami del terzo anno che caratterizzano il proprio curriculum!", MsgBoxStyle.Information)
        Else
            Exit Sub
        End If
        ModificaCdL(NewCdL)

    End Sub

    Private Sub LstEsamiLaurea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstEsamiLaurea.SelectedIndexChanged

    End Sub

    Private Sub BtnAggiornaVotoLaurea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAggiornaVotoLaurea.Click

        Try

            Dim somma As Double
            somma = CDbl(TxtAlfa.Text) + CDbl(TxtBeta.Text) + CDbl(TxtGamma.Text) + CDbl(TxtDelta.Text)
            If somma < 1 Or somma > CDbl("1,11") Then
                MsgBox("Attenzione! Inserire dei valori corretti per i fattori moltiplicativi! Usare la virgola per i valori decimali!", MsgBoxStyle.Exclamation)
                LblVotoLaurea.Text = "ERRORE"
                Exit Sub
            End If
            LblVotoLaurea.Text = Format(CalcoloM(tableelim) * (CDbl(TxtAlfa.Text) + CDbl(TxtBeta.Text) + CDbl(TxtGamma.Text) + CDbl(TxtDelta.Text)), "##0.000")
        Catch ex As InvalidCastException
            MsgBox("Attenzione! Inserire dei valori corretti per i fattori moltiplicativi! Usare la virgola per i valori decimali!", MsgBoxStyle.Exclamation)
            LblVotoLaurea.Text = "ERRORE"
            Exit Sub
        End Try

    End Sub

    Private Sub LstEsami_BeforeLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles LstEsami1.BeforeLabelEdit, LstEsami2.BeforeLabelEdit, LstEsami3.BeforeLabelEdit
        ' Keeps the name before editing so that AfterLabelEdit can skip the database write when
        ' nothing changed. sender is late-bound, so one handler serves all three year lists.
        LabelEd = sender.Items(e.Item).Text
    End Sub

    Private Sub LstEsami_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles LstEsami1.AfterLabelEdit, LstEsami2.AfterLabelEdit, LstEsami3.AfterLabelEdit
        ' Label is Nothing when the edit was cancelled.
        If e.Label Is Nothing Then
            Exit Sub
        ElseIf e.Label = "" Then
            ' Cancelling puts the old name back, so an empty exam name is never stored.
            e.CancelEdit = True
            Exit Sub
        ElseIf e.Label = LabelEd Then
            Exit Sub
        End If
        ' The edited item's Tag is its ID in Personal.
        EseguiSuPersonal("UPDATE Personal SET Esame=? WHERE ID=?", e.Label, sender.Items(e.Item).Tag)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub LinkSito_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSito.LinkClicked
        Process.Start("http://www.esami.example/")
    End Sub

    ''' <summary>
    ''' Replaces the whole career with the chosen course's default exams. It empties Personal, drops
    ''' the five per-course tables, copies each EsamiPerCdL row for NewCdL into Personal, then
    ''' rebuilds the year lists. Grades and any exams added by hand are lost.
    ''' </summary>
    Private Sub ModificaCdL(ByVal NewCdL As Short)

        Dim DBcmd As OleDbCommand
        Dim DBcmd2 As OleDbCommand
        Dim DBcmd3 As OleDbCommand
        Dim DBcmd4 As OleDbCommand
        Dim DBcmd5 As OleDbCommand
        Dim DBcmd6 As OleDbCommand
        Dim DBcmd7 As OleDbCommand

        Dim cn As New OleDbConnection()
        Dim cn1 As New OleDbConnection()

        cn.ConnectionString = ConnString
        cn.Open()

        ' Runs before On Error Resume Next, so a failure here raises normally and nothing else is
        ' changed.
        DBcmd = New OleDbCommand("DELETE * FROM Personal", cn)
        DBcmd.ExecuteNonQuery()
        DBcmd.Dispose()

        cn.Close()

        ' From here on every runtime error is skipped and execution carries on with the next
        ' statement, so a missing table does not stop the other drops or the copy.
        On Error Resume Next

        cn1.ConnectionString = ConnString
        cn1.Open()

        DBcmd2 = New OleDbCommand("DROP TABLE IngElettrica CASCADE", cn1)
        DBcmd3 = New OleDbCommand("DROP TABLE IngElettronica CASCADE", cn1)
        DBcmd4 = New OleDbCommand("DROP TABLE IngInformatica CASCADE", cn1)
        DBcmd5 = New OleDbCommand("DROP TABLE IngAutomazione CASCADE", cn1)
        DBcmd6 = New OleDbCommand("DROP TABLE IngTelecomunicazioni CASCADE", cn1)
        DBcmd2.ExecuteNonQuery()
        DBcmd3.ExecuteNonQuery()
        DBcmd4.ExecuteNonQuery()
        DBcmd5.ExecuteNonQuery()
        DBcmd6.ExecuteNonQuery()
        DBcmd2.Dispose()
        DBcmd3.Dispose()
        DBcmd4.Dispose()
        DBcmd5.Dispose()
        DBcmd6.Dispose()
        cn1.Close()

        Dim cn2 As New OleDbConnection()

        ' ConnString1 opens the database holding EsamiPerCdL. The reader stays open on it while
        ' each insert gets its own connection to Personal.
        cn2.ConnectionString = ConnString1
        cn2.Open()

        DBcmd7 = New OleDbCommand("SELECT ID,Esame,Crediti,Anno FROM EsamiPerCdL WHERE CdL=?", cn2)
        DBcmd7.Parameters.AddWithValue("@CdL", NewCdL)
        Dim dr As OleDbDataReader = DBcmd7.ExecuteReader()

        Dim cn3 As OleDbConnection
        Dim cmdInsert As OleDbCommand

        Do While dr.Read()

            cn3 = New OleDbConnection()

            cn3.ConnectionString = ConnString
            cn3.Open()

            ' Values go in the order ID, Esame, Voto, Crediti, Anno, with Voto fixed at 0 (Non
            ' Superato).
            Dim queryInsertText As String = "INSERT INTO Personal VALUES ( ?, ?, 0, ?, ?)"

            cmdInsert = New OleDbCommand(queryInsertText, cn3)
            cmdInsert.Parameters.AddWithValue("@ID", CInt(dr("ID")))
            cmdInsert.Parameters.AddWithValue("@Esame", CStr(dr("Esame")))
            cmdInsert.Parameters.AddWithValue("@Crediti", CInt(dr("Crediti")))
            cmdInsert.Parameters.AddWithValue("@Anno", CInt(dr("Anno")))

            cmdInsert.ExecuteNonQuery()

            cn3.Close()
            cmdInsert.Dispose()

        Loop

        cn2.Close()
        cn1.Close()

        dr.Close()

        ' The lists are cleared first so that PopolaListeEsami does not add the new exams next to
        ' the old items.
        LstEsami1.Items.Clear()
        LstEsami2.Items.Clear()
        LstEsami3.Items.Clear()

        PopolaListeEsami()

    End Sub

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the three year lists from Personal at startup.
        PopolaListeEsami()
    End Sub

    ' The grade as the context menu calls it: 0 Non Superato, 1 Idoneo, 31 30 e Lode.
    Private Function TestoVoto(ByVal voto As Short) As String
        If voto = 0 Then
            Return "Non Superato"
        ElseIf voto = 1 Then
            Return "Idoneo"
        ElseIf voto = 31 Then
            Return "30 e Lode"
        End If
        ' Grades 18 to 30 come back as their number, converted to String implicitly.
        Return voto
    End Function

    ' An exam as a list shows it: Esame, Voto, Crediti, and its ID in Personal as Tag.
    Private Function ItemEsame(ByVal esame As String, ByVal voto As Short, ByVal crediti As Short, ByVal id As Object) As ListViewItem
        ' crediti becomes the text of the third column, which LstEsamiLaurea_ItemCheck parses back
        ' with CInt.
        Dim item As New ListViewItem(New String() {esame, TestoVoto(voto), crediti})
        item.Tag = id
        Return item
    End Function

    ' The list of year 1, 2 or 3 in Carriera.
    Private Function ListaAnno(ByVal anno As Short) As ListView
        ' An anno outside 1 to 3 gives an index out of range, which is why PopolaListeEsami checks
        ' Anno before calling.
        Return New ListView() {LstEsami1, LstEsami2, LstEsami3}(anno - 1)
    End Function

    Private Sub PopolaListeEsami() 'Riempie le liste degli esami dei tre anni
        Dim DBcmd As OleDbCommand
        Dim cn As New OleDbConnection()

        cn.ConnectionString = ConnString
        cn.Open()

        DBcmd = New OleDbCommand("SELECT * FROM Personal ORDER BY ID", cn)
        Dim dr As OleDbDataReader = DBcmd.ExecuteReader()

        Do While dr.Read()
            ' Rows with any other Anno stay in Personal but are not shown.
            If dr("Anno") >= 1 And dr("Anno") <= 3 Then
                ListaAnno(dr("Anno")).Items.Add(ItemEsame(dr("Esame"), dr("Voto"), dr("Crediti"), dr("ID")))
            End If
        Loop
        dr.Close()
        DBcmd.Dispose()
        cn.Close()
    End Sub

    ' Runs one command on Personal, the values bound in the order of the ? markers.
    Private Sub EseguiSuPersonal(ByVal query As String, ByVal ParamArray valori() As Object)
        Dim cn As New OleDbConnection()
        cn.ConnectionString = ConnString
        cn.Open()
        Dim DBcmd As New OleDbCommand(query, cn)
        For Each valore As Object In valori
            ' OleDb binds parameters by position, so they can all share the name "?".
            DBcmd.Parameters.AddWithValue("?", valore)
        Next
        DBcmd.ExecuteNonQuery()
        DBcmd.Dispose()
        cn.Close()
    End Sub

    ' The year list on show in Carriera (Anno 1°, 2° or 3°), on which the context menu works.
    Private Function ListaEsami() As ListView
        ' Tab index 0, 1 or 2 maps to year 1, 2 or 3, so the tab order must match the list order
        ' in ListaAnno.
        Return ListaAnno(TCCarriera.SelectedIndex + 1)
    End Function

    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        ' The grade, credit and delete items need a selection because their handlers read
        ' SelectedItems(0). Adding an exam stays enabled either way.
        Dim selezionato As Boolean = ListaEsami().SelectedItems.Count > 0
        MIVoto.Enabled = selezionato
        MICrediti.Enabled = selezionato
        MIDelEsame.Enabled = selezionato
    End Sub

    Private Sub MIVoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MINonSup.Click, MIIdoneo.Click, MI18.Click, MI19.Click, MI20.Click, MI21.Click, MI22.Click, MI23.Click, MI24.Click, MI25.Click, MI26.Click, MI27.Click, MI28.Click, MI29.Click, MI30.Click, MI30eLode.Click
        Dim voto As Short
        If sender Is MINonSup Then
            voto = 0
        ElseIf sender Is MIIdoneo Then
            voto = 1
        ElseIf sender Is MI30eLode Then
            voto = 31
        Else
            ' The items from 18 to 30 carry the grade as their text, e.g. "27" becomes 27.
            voto = CShort(sender.Text)
        End If
        Dim item As ListViewItem = ListaEsami().SelectedItems(0)
        EseguiSuPersonal("UPDATE Personal SET Voto=? WHERE ID=?", voto, item.Tag)
        ' The cell takes the menu item's own text, not TestoVoto's.
        item.SubItems(1).Text = sender.Text
    End Sub

    Private Sub MICred_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MICred3.Click, MICred6.Click, MICred9.Click, MICred12.Click, MICred15.Click
        Dim item As ListViewItem = ListaEsami().SelectedItems(0)
        ' The credit items carry their value as text: 3, 6, 9, 12 or 15.
        EseguiSuPersonal("UPDATE Personal SET Crediti=? WHERE ID=?", CShort(sender.Text), item.Tag)
        item.SubItems(2).Text = sender.Text
    End Sub

    Private Sub MIDelEsame_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MIDelEsame.Click
        Dim item As ListViewItem = ListaEsami().SelectedItems(0)
        ' The database row goes first, then the list item.
        EseguiSuPersonal("DELETE FROM Personal WHERE ID=?", item.Tag)
        item.Remove()
    End Sub

    Private Sub MIAddEsame_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MIAddEsame.Click
        Dim nome As String = InputBox("Nome del nuovo esame:", "Aggiungi Nuovo Esame")
        ' Cancel gives an empty name too.
        If nome = "" Then
            Exit Sub
        End If

        Dim cn As New OleDbConnection()
        cn.ConnectionString = ConnString
        cn.Open()
        ' The new ID is MAX(ID) + 1. Example: a highest ID of 42 gives 43. On an empty Personal,
        ' MAX is NULL and id stays 1.
        Dim DBcmd As New OleDbCommand("SELECT MAX(ID) AS MaxID FROM Personal", cn)
        Dim dr As OleDbDataReader = DBcmd.ExecuteReader()
        Dim id As Integer = 1
        If dr.Read() AndAlso Not IsDBNull(dr("MaxID")) Then
            id = dr("MaxID") + 1
        End If
        dr.Close()
        DBcmd.Dispose()
        cn.Close()

        ' A new exam starts with Voto 0 and Crediti 0, in the year of the tab on show.
        EseguiSuPersonal("INSERT INTO Personal VALUES (?, ?, 0, 0, ?)", id, nome, TCCarriera.SelectedIndex + 1)
        ListaEsami().Items.Add(ItemEsame(nome, 0, 0, id))
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' LinkSito_LinkClicked never reads e, so passing Nothing is enough.
        LinkSito_LinkClicked(sender, Nothing)
    End Sub

    Private Sub TCMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCMain.SelectedIndexChanged
        ' Both pages are rebuilt from Personal each time they are entered, so edits made in
        ' Carriera show up there.
        If TCMain.SelectedTab Is TPStat Then
            CalcoloStatistiche()
        ElseIf TCMain.SelectedTab Is TPLaurea Then
            PopolaListaLaurea()
        End If
    End Sub

    ''' <summary>
    ''' Works out counts, credits and the means shown on the statistics tab in one pass over the
    ''' passed exams.
    ''' </summary>
    Private Sub CalcoloStatistiche()
        Dim DBcmd As OleDbCommand
        Dim cn As New OleDbConnection()
        Dim NumEsami As Short = 0
        Dim Crediti As Short = 0
        Dim NumVoti As Short = 0
        Dim CreditiVoti As Short = 0
        Dim SommaVoti As Double = 0
        Dim SommaPesata As Double = 0
        Dim MediaNorm As Double = 0
        Dim MediaPond As Double = 0
        Dim voto As Short

        cn.ConnectionString = ConnString
        cn.Open()

        ' Idoneo (1) counts as passed, but only grades above 1 enter the means, as in CalcoloM.
        DBcmd = New OleDbCommand("SELECT * FROM Personal WHERE Voto >= 1", cn)
        Dim dr As OleDbDataReader = DBcmd.ExecuteReader()

        Do While dr.Read()
            NumEsami = NumEsami + 1
            ' Crediti includes Idoneo exams, while CreditiVoti counts only graded exams.
            Crediti = Crediti + dr("Crediti")
            If dr("Voto") > 1 Then
                voto = dr("Voto")
                If voto = 31 Then
                    voto = 30
                End If
                NumVoti = NumVoti + 1
                SommaVoti = SommaVoti + voto
                SommaPesata = SommaPesata + voto * dr("Crediti")
                CreditiVoti = CreditiVoti + dr("Crediti")
            End If
        Loop
        dr.Close()
        DBcmd.Dispose()
        cn.Close()

        If NumVoti > 0 Then
            ' With no graded exams, both means stay 0 and show as 0,000 instead of dividing by
            ' zero.
            MediaNorm = SommaVoti / NumVoti
        End If
        If CreditiVoti > 0 Then
            MediaPond = SommaPesata / CreditiVoti
        End If

        LblNumEsamiSup.Text = NumEsami
        LblCreditiRag.Text = Crediti
        LblMediaNorm.Text = Format(MediaNorm, "##0.000")
        LblMediaPond30.Text = Format(MediaPond, "##0.000")
        ' An empty DataTable excludes nothing, so this is M over every graded exam.
        LblMediaPond110.Text = Format(CalcoloM(New DataTable), "##0.000")
        ' Credits earned times the weighted mean over 30. Example: 60 credits and a mean of 27
        ' give 54.
        LblCoeffMerito.Text = Format(Crediti * MediaPond / 30, "##0.000")
    End Sub

    ' Lists the graded exams for the degree mark; the exclusions start empty, as in New().
    Private Sub PopolaListaLaurea()
        Dim DBcmd As OleDbCommand
        Dim cn As New OleDbConnection()

        ' Clearing the list resets every check box, matching the empty tableelim and zero
        ' CredDaElim.
        LstEsamiLaurea.Items.Clear()
        tableelim.Rows.Clear()
        CredDaElim = 0
        LblCredElim.Text = CredDaElim

        cn.ConnectionString = ConnString
        cn.Open()

        ' Only graded exams are listed, the same set CalcoloM reads, so every ID that can be
        ' excluded is one CalcoloM counts.
        DBcmd = New OleDbCommand("SELECT * FROM Personal WHERE Voto > 1 ORDER BY ID", cn)
        Dim dr As OleDbDataReader = DBcmd.ExecuteReader()

        Do While dr.Read()
            LstEsamiLaurea.Items.Add(ItemEsame(dr("Esame"), dr("Voto"), dr("Crediti"), dr("ID")))
        Loop
        dr.Close()
        DBcmd.Dispose()
        cn.Close()

        ' LblVotoLaurea is not recomputed here; it changes on the next check or on
        ' BtnAggiornaVotoLaurea.
        LblFattoreM.Text = Format(CalcoloM(tableelim), "##0.000")
    End Sub
End Class
