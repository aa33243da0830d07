Imports System.Globalization
Imports System.Threading

Public Class StatisticheTests

    Private Function Apri(ByVal ParamArray esami()() As Object) As Personal_Engineering_Student_Career.FrmMain
        ' it-IT makes the labels use a comma as decimal separator, as the expected strings do.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        NuovaCarriera(esami)
        Return ApriForm()
    End Function

    ' A failed exam, an Idoneo, a 30 e Lode and two plain grades.
    Private ReadOnly Carriera()() As Object = {
        New Object() {1, "Chimica", 0, 6, 1}, New Object() {2, "Inglese", 1, 6, 1}, New Object() {3, "Analisi", 31, 12, 1},
        New Object() {4, "Fisica", 24, 6, 2}, New Object() {5, "Reti", 27, 9, 3}}

    ''' <summary>
    ''' Shows the stats tab before reading. It returns passed exams, credits, plain mean, weighted
    ''' mean in 30ths, weighted mean in 110ths and the coefficient, in that order.
    ''' </summary>
    Private Function Statistiche(ByVal form As Personal_Engineering_Student_Career.FrmMain) As String()
        form.TCMain.SelectedTab = form.TPStat
        Return {form.LblNumEsamiSup.Text, form.LblCreditiRag.Text, form.LblMediaNorm.Text, form.LblMediaPond30.Text, form.LblMediaPond110.Text, form.LblCoeffMerito.Text}
    End Function

    <Fact>
    Public Sub LeStatisticheContanoIdoneoTraISuperatiMaNonNelleMedie()
        Using form = Apri(Carriera)
            ' Passed: 4 exams, 33 credits. Means over 30, 24, 27: 81 / 3 = 27; weighted
            ' (360 + 144 + 243) / 27 = 27,667; in 110ths 101,444; coefficient 33 * 27,667 / 30.
            Assert.Equal({"4", "33", "27,000", "27,667", "101,444", "30,433"}, Statistiche(form))
        End Using
    End Sub

    <Fact>
    Public Sub SenzaVotiLeMedieSonoZero()
        ' Only a failed exam and an Idoneo: that gives 1 passed exam with 3 credits, and every
        ' mean shows 0,000 when there are no grades.
        Using form = Apri({1, "Chimica", 0, 6, 1}, {2, "Inglese", 1, 3, 1})
            Assert.Equal({"1", "3", "0,000", "0,000", "0,000", "0,000"}, Statistiche(form))
        End Using
    End Sub

    <Fact>
    Public Sub SpuntareUnEsameRicalcolaMEIlVotoFinoA12Crediti()
        Using form = Apri(Carriera)
            form.TCMain.SelectedTab = form.TPLaurea
            ' Only graded exams reach the degree list, so Chimica (Voto 0) and Inglese (Idoneo)
            ' are absent.
            Assert.Equal({"Analisi|30 e Lode|12|3", "Fisica|24|6|4", "Reti|27|9|5"}, Righe(form.LstEsamiLaurea))
            ' M starts as the weighted mean in 110ths: 27,667 × 110 / 30 = 101,444.
            Assert.Equal("101,444", form.LblFattoreM.Text)

            ' Without Fisica: (360 + 243) / 21 in 110ths = 105,286, times 1,11.
            form.LstEsamiLaurea.Items(1).Checked = True
            Assert.Equal({"105,286", "6", "116,867"}, {form.LblFattoreM.Text, form.LblCredElim.Text, form.LblVotoLaurea.Text})

            ' 6 + 9 credits would pass 12. The tick is refused through the event's NewValue (Mono's
            ' ListViewItem.Checked does not read it back, so the box is not looked at here).
            Dim titoli = Rispondi({"OK"})
            Dim esito As CheckState
            ' Records the NewValue the form leaves on the refused tick.
            AddHandler form.LstEsamiLaurea.ItemCheck, Sub(s, e) esito = e.NewValue
            form.LstEsamiLaurea.Items(2).Checked = True
            Assert.Equal({"Attenzione!"}, titoli)
            Assert.Equal(CheckState.Unchecked, esito)
            Assert.Equal({"105,286", "6"}, {form.LblFattoreM.Text, form.LblCredElim.Text})

            ' Unticking Fisica restores M to 101,444 and the vote to 101,444 × 1,11 = 112,603.
            form.LstEsamiLaurea.Items(1).Checked = False
            Assert.Equal({"101,444", "0", "112,603"}, {form.LblFattoreM.Text, form.LblCredElim.Text, form.LblVotoLaurea.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AggiornaDaMPerLaSommaDeiFattoriOErrore()
        Using form = Apri(Carriera)
            form.TCMain.SelectedTab = form.TPLaurea
            form.BtnAggiornaVotoLaurea.PerformClick()
            ' With the default TxtAlfa, the button gives the same 112,603 that unticking did.
            Assert.Equal("112,603", form.LblVotoLaurea.Text)

            For Each alfa As String In {"1,2", "0,9", "uno"}
                form.TxtAlfa.Text = alfa
                ' A new Rispondi list is made on each pass, so each of the three values must open
                ' exactly one dialog and leave ERRORE.
                Dim titoli = Rispondi({"OK"})
                form.BtnAggiornaVotoLaurea.PerformClick()
                Assert.Equal(1, titoli.Count)
                Assert.Equal("ERRORE", form.LblVotoLaurea.Text)
            Next
        End Using
    End Sub

End Class
