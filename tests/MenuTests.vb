Imports System.Reflection

Public Class MenuTests

    ''' <summary>
    ''' Seeds four exams with IDs 4, 6, 8 and 11 over three years, then shows the tab at index anno
    ''' - 1. It selects item selezionato of the first ListView on that tab; a negative selezionato
    ''' leaves nothing selected.
    ''' </summary>
    Private Function Apri(ByVal anno As Integer, ByVal selezionato As Integer) As Personal_Engineering_Student_Career.FrmMain
        NuovaCarriera({4, "Analisi", 0, 12, 1}, {6, "Fisica", 24, 9, 1}, {8, "Elettronica", 0, 6, 2}, {11, "Reti", 0, 6, 3})
        Dim form = ApriForm()
        form.TCCarriera.SelectedIndex = anno - 1
        If selezionato >= 0 Then form.TCCarriera.SelectedTab.Controls.OfType(Of ListView)().First().Items(selezionato).Selected = True
        Return form
    End Function

    <Fact>
    Public Sub IlVotoVieneSalvatoEMostrato()
        Using form = Apri(1, 0)
            form.MI30eLode.PerformClick()
            Assert.Equal("Analisi|30 e Lode|12|4", Righe(form.LstEsami1)(0))
            ' 30 e Lode is stored as Voto 31, and the next grade overwrites it in place.
            Assert.Equal("4|Analisi|31|12|1", Personal()(0))
            form.MI27.PerformClick()
            Assert.Equal("Analisi|27|12|4", Righe(form.LstEsami1)(0))
            Assert.Equal("4|Analisi|27|12|1", Personal()(0))
        End Using
    End Sub

    <Fact>
    Public Sub ICreditiVengonoSalvatiEMostrati()
        Using form = Apri(3, 0)
            form.MICred15.PerformClick()
            Assert.Equal({"Reti|Non Superato|15|11"}, Righe(form.LstEsami3))
            ' Personal()(3) is Reti, the fourth row by ID; only Crediti changes, and Voto stays 0.
            Assert.Equal("11|Reti|0|15|3", Personal()(3))
        End Using
    End Sub

    <Fact>
    Public Sub LEsameSelezionatoVieneEliminato()
        ' Year 1 lists Analisi (4) then Fisica (6), so item 1 is Fisica, and its row with ID 6
        ' leaves Personal.
        Using form = Apri(1, 1)
            form.MIDelEsame.PerformClick()
            Assert.Equal({"Analisi|Non Superato|12|4"}, Righe(form.LstEsami1))
            Assert.Equal({"4|Analisi|0|12|1", "8|Elettronica|0|6|2", "11|Reti|0|6|3"}, Personal())
        End Using
    End Sub

    <Fact>
    Public Sub UnNuovoEsameEntraNellAnnoConIlPrimoIDLibero()
        Using form = Apri(2, -1)
            Rispondi({"OK", "Meccanica"})
            form.MIAddEsame.PerformClick()
            ' With IDs 4, 6, 8 and 11 in use, the new exam takes 12, one above the highest. It
            ' gets Crediti 0 and the year of the shown tab, 2.
            Assert.Equal({"Elettronica|Non Superato|6|8", "Meccanica|Non Superato|0|12"}, Righe(form.LstEsami2))
            Assert.Equal("12|Meccanica|0|0|2", Personal()(4))
        End Using
    End Sub

    <Fact>
    Public Sub UnNomeVuotoNonAggiungeNulla()
        Using form = Apri(2, -1)
            ' Pressing OK on an empty name leaves both the list and the table unchanged.
            Rispondi({"OK", ""})
            form.MIAddEsame.PerformClick()
            Assert.Equal(1, form.LstEsami2.Items.Count)
            Assert.Equal(4, Personal().Count)
        End Using
    End Sub

    <Fact>
    Public Sub RinominareSalvaIlNomeENonAccettaUnNomeVuoto()
        Using form = Apri(3, 0)
            Rinomina(form.LstEsami3, "Reti di Calcolatori")
            Assert.Equal("Reti di Calcolatori", form.LstEsami3.Items(0).Text)
            Assert.Equal("11|Reti di Calcolatori|0|6|3", Personal()(3))
            ' Renaming to an empty string keeps the previous name in the list and in the table.
            Rinomina(form.LstEsami3, "")
            Assert.Equal("Reti di Calcolatori", form.LstEsami3.Items(0).Text)
            Assert.Equal("11|Reti di Calcolatori|0|6|3", Personal()(3))
        End Using
    End Sub

    <Fact>
    Public Sub IlMenuAbilitaVotoCreditiEdEliminaSoloConUnEsameSelezionato()
        Using form = Apri(1, -1)
            Popup(form)
            ' With no selection, grade, credits and delete are disabled while add stays enabled.
            Assert.Equal({False, False, False, True}, {form.MIVoto.Enabled, form.MICrediti.Enabled, form.MIDelEsame.Enabled, form.MIAddEsame.Enabled})
            form.LstEsami1.Items(0).Selected = True
            Popup(form)
            Assert.Equal({True, True, True, True}, {form.MIVoto.Enabled, form.MICrediti.Enabled, form.MIDelEsame.Enabled, form.MIAddEsame.Enabled})
        End Using
    End Sub

    Private Sub Popup(ByVal form As Personal_Engineering_Student_Career.FrmMain)
        ' Calls ContextMenu's protected OnPopup by reflection, which raises Popup as if the menu
        ' had opened, without showing it.
        GetType(ContextMenu).GetMethod("OnPopup", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.ContextMenu1, {EventArgs.Empty})
    End Sub

    ' As the user does: the selected exam's label is edited, then the focus leaves it.
    Private Sub Rinomina(ByVal lista As ListView, ByVal nome As String)
        lista.Items(0).BeginEdit()
        ' Mono keeps the edit box out of Controls, in its item control's edit_text_box.
        Dim elementi As Object = GetType(ListView).GetField("item_control", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(lista)
        Dim editor As TextBox = elementi.GetType().GetField("edit_text_box", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(elementi)
        editor.Text = nome
        ' Moving focus back to the list ends the edit, which is the step that commits or rejects
        ' the typed name.
        lista.Focus()
    End Sub

End Class
