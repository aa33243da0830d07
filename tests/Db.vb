Imports System.IO
Imports Mono.Data.Sqlite
Imports Personal_Engineering_Student_Career

' The form tests share the working directory and the WinForms thread: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Db

    ' A new folder with data.mdb and datasup.mdb made from the shipped SQL, Personal holding the
    ' given rows (ID, Esame, Voto, Crediti, Anno); it becomes the working directory.
    Public Sub NuovaCarriera(ByVal ParamArray esami()() As Object)
        Dim cartella As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        Environment.CurrentDirectory = cartella
        For Each nome As String In {"data", "datasup"}
            Esegui(nome & ".mdb", File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nome & ".sql")))
        Next
        For Each esame As Object() In esami
            Esegui("data.mdb", "INSERT INTO Personal VALUES (?, ?, ?, ?, ?)", esame)
        Next
    End Sub

    Public Sub Esegui(ByVal file As String, ByVal sql As String, ByVal ParamArray valori() As Object)
        Using cn As New SqliteConnection("Data Source=" & file), cmd As New SqliteCommand(sql, cn)
            cn.Open()
            For Each valore As Object In valori
                cmd.Parameters.Add(New SqliteParameter() With {.Value = valore})
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Personal as text, one "ID|Esame|Voto|Crediti|Anno" line a row, by ID.
    Public Function Personal() As List(Of String)
        Dim righe As New List(Of String)
        Using cn As New SqliteConnection("Data Source=data.mdb"), cmd As New SqliteCommand("SELECT * FROM Personal ORDER BY ID", cn)
            cn.Open()
            Using dr As SqliteDataReader = cmd.ExecuteReader()
                Do While dr.Read()
                    righe.Add(String.Join("|", dr("ID"), dr("Esame"), dr("Voto"), dr("Crediti"), dr("Anno")))
                Loop
            End Using
        End Using
        Return righe
    End Function

    ' A list's items as text, one "Esame|Voto|Crediti|Tag" line an item.
    Public Function Righe(ByVal lista As ListView) As List(Of String)
        Dim testo As New List(Of String)
        For Each item As ListViewItem In lista.Items
            testo.Add(String.Join("|", item.Text, item.SubItems(1).Text, item.SubItems(2).Text, item.Tag))
        Next
        Return testo
    End Function

    Public Function ApriForm() As FrmMain
        Dim form As New FrmMain()
        form.Show()
        Return form
    End Function

    ' Answers the dialogs that the next action opens, in turn: each answer fills the dialog's text
    ' box when it has a text, then presses the button with that caption. It returns the dialogs' titles as they come.
    Public Function Rispondi(ByVal ParamArray risposte()() As String) As List(Of String)
        Dim messaggi As New List(Of String)
        Dim coda As New Queue(Of String())(risposte)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialogo As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If TypeOf dialogo Is FrmMain OrElse Not dialogo.Modal OrElse coda.Count = 0 Then Continue For
                    Dim risposta As String() = coda.Dequeue()
                    Dim controlli As List(Of Control) = Tutti(dialogo)
                    messaggi.Add(dialogo.Text)
                    If risposta.Length > 1 Then controlli.OfType(Of TextBox)().First().Text = risposta(1)
                    controlli.OfType(Of Button)().First(Function(b) b.Text = risposta(0)).PerformClick()
                Next
                If coda.Count = 0 Then timer.Stop()
            End Sub
        timer.Start()
        Return messaggi
    End Function

    Private Function Tutti(ByVal padre As Control) As List(Of Control)
        Dim lista As New List(Of Control)
        For Each figlio As Control In padre.Controls
            lista.Add(figlio)
            lista.AddRange(Tutti(figlio))
        Next
        Return lista
    End Function

End Module
