''' <summary>
''' Drives a real FrmMain on a fresh temporary career to check how Personal rows fill the three year
''' lists and what a change of course does to them. Each test seeds Personal with NuovaCarriera,
''' opens the form with ApriForm, and compares the lists through Righe and the table through
''' Db.Personal. Dialog answers are queued with Rispondi before the click that opens the dialog.
''' </summary>
Public Class CarrieraTests

    <Fact>
    Public Sub LAperturaRiempieLeListeDeiTreAnni()
        NuovaCarriera({7, "Analisi", 31, 12, 1}, {3, "Fisica", 0, 9, 1}, {5, "Elettronica", 1, 6, 2}, {9, "Reti", 24, 6, 3})
        Using form = ApriForm()
            ' Year 1 is listed by ID, so Fisica (3) comes before Analisi (7) even though it was
            ' inserted second; Voto 31 shows as 30 e Lode, 0 as Non Superato and 1 as Idoneo.
            Assert.Equal({"Fisica|Non Superato|9|3", "Analisi|30 e Lode|12|7"}, Righe(form.LstEsami1))
            Assert.Equal({"Elettronica|Idoneo|6|5"}, Righe(form.LstEsami2))
            Assert.Equal({"Reti|24|6|9"}, Righe(form.LstEsami3))
        End Using
    End Sub

    <Fact>
    Public Sub IlCambioDiCorsoCaricaGliEsamiDelCorsoSenzaVoto()
        NuovaCarriera({1, "Vecchio", 27, 6, 1})
        Using form = ApriForm()
            form.TCCarriera.SelectedTab = form.TabPage6
            form.CmbCdL.SelectedItem = "Ing. Elettronica"
            Dim titoli = Rispondi({"OK"})
            form.BtnNewCdL.PerformClick()
            Assert.Equal({"Attenzione!"}, titoli)
            Assert.Equal({"Analisi Matematica I|Non Superato|12|12", "Geometria|Non Superato|6|13", "Fisica Generale|Non Superato|12|14", "Chimica|Non Superato|6|15"}, Righe(form.LstEsami1))
            Assert.Equal(3, form.LstEsami2.Items.Count)
            Assert.Equal({"Elettronica II|Non Superato|9|19", "Misure Elettroniche|Non Superato|6|20", "Campi Elettromagnetici|Non Superato|15|21", "Prova Finale|Non Superato|3|22"}, Righe(form.LstEsami3))
        End Using
        ' Confirming replaces Personal. The old row is gone, and the 4 + 3 + 4 new exams take IDs
        ' 12 to 22, all with Voto 0.
        Dim personal = Db.Personal()
        Assert.Equal(11, personal.Count)
        Assert.Equal("12|Analisi Matematica I|0|12|1", personal(0))
        Assert.Equal("22|Prova Finale|0|3|3", personal(10))
    End Sub

    <Fact>
    Public Sub AnnullareIlCambioDiCorsoNonCambiaNulla()
        NuovaCarriera({1, "Vecchio", 27, 6, 1})
        Using form = ApriForm()
            form.TCCarriera.SelectedTab = form.TabPage6
            form.CmbCdL.SelectedItem = "Ing. Elettronica"
            Rispondi({"Cancel"})
            form.BtnNewCdL.PerformClick()
            Assert.Equal({"Vecchio|27|6|1"}, Righe(form.LstEsami1))
        End Using
        ' Cancel leaves both the list and the table with the single old row.
        Assert.Equal({"1|Vecchio|27|6|1"}, Db.Personal())
    End Sub

End Class
