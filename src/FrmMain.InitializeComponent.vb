Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel4 = New System.Windows.Forms.StatusBarPanel
        Me.TCMain = New System.Windows.Forms.TabControl
        Me.TPCarriera = New System.Windows.Forms.TabPage
        Me.TCCarriera = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LstEsami1 = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MIVoto = New System.Windows.Forms.MenuItem
        Me.MINonSup = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MIIdoneo = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MI18 = New System.Windows.Forms.MenuItem
        Me.MI19 = New System.Windows.Forms.MenuItem
        Me.MI20 = New System.Windows.Forms.MenuItem
        Me.MI21 = New System.Windows.Forms.MenuItem
        Me.MI22 = New System.Windows.Forms.MenuItem
        Me.MI23 = New System.Windows.Forms.MenuItem
        Me.MI24 = New System.Windows.Forms.MenuItem
        Me.MI25 = New System.Windows.Forms.MenuItem
        Me.MI26 = New System.Windows.Forms.MenuItem
        Me.MI27 = New System.Windows.Forms.MenuItem
        Me.MI28 = New System.Windows.Forms.MenuItem
        Me.MI29 = New System.Windows.Forms.MenuItem
        Me.MI30 = New System.Windows.Forms.MenuItem
        Me.MI30eLode = New System.Windows.Forms.MenuItem
        Me.MICrediti = New System.Windows.Forms.MenuItem
        Me.MICred3 = New System.Windows.Forms.MenuItem
        Me.MICred6 = New System.Windows.Forms.MenuItem
        Me.MICred9 = New System.Windows.Forms.MenuItem
        Me.MICred12 = New System.Windows.Forms.MenuItem
        Me.MICred15 = New System.Windows.Forms.MenuItem
        Me.MIDelEsame = New System.Windows.Forms.MenuItem
        Me.MIAddEsame = New System.Windows.Forms.MenuItem
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.LstEsami2 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.LstEsami3 = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.BtnNewCdL = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.CmbCdL = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TPStat = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.LblCoeffMerito = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LblMediaPond110 = New System.Windows.Forms.Label
        Me.LblMediaPond30 = New System.Windows.Forms.Label
        Me.LblMediaNorm = New System.Windows.Forms.Label
        Me.LblCreditiRag = New System.Windows.Forms.Label
        Me.LblNumEsamiSup = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TPLaurea = New System.Windows.Forms.TabPage
        Me.TCStatLaurea = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.BtnAggiornaVotoLaurea = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.LblVotoLaurea = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TxtDelta = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TxtGamma = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TxtBeta = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtAlfa = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LblFattoreM = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.LblCredElim = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LstEsamiLaurea = New System.Windows.Forms.ListView
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TPHelp = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.LinkSito = New System.Windows.Forms.LinkLabel
        Me.LinkEmail = New System.Windows.Forms.LinkLabel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCMain.SuspendLayout()
        Me.TPCarriera.SuspendLayout()
        Me.TCCarriera.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TPStat.SuspendLayout()
        Me.TPLaurea.SuspendLayout()
        Me.TCStatLaurea.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TPHelp.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Text = "StatusBarPanel3"
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.Text = "StatusBarPanel4"
        '
        'TCMain
        '
        Me.TCMain.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TCMain.Controls.Add(Me.TPCarriera)
        Me.TCMain.Controls.Add(Me.TPStat)
        Me.TCMain.Controls.Add(Me.TPLaurea)
        Me.TCMain.Controls.Add(Me.TPHelp)
        Me.TCMain.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCMain.Location = New System.Drawing.Point(16, 64)
        Me.TCMain.Name = "TCMain"
        Me.TCMain.SelectedIndex = 0
        Me.TCMain.Size = New System.Drawing.Size(424, 408)
        Me.TCMain.TabIndex = 2
        '
        'TPCarriera
        '
        Me.TPCarriera.Controls.Add(Me.TCCarriera)
        Me.TPCarriera.Location = New System.Drawing.Point(4, 28)
        Me.TPCarriera.Name = "TPCarriera"
        Me.TPCarriera.Size = New System.Drawing.Size(416, 376)
        Me.TPCarriera.TabIndex = 0
        Me.TPCarriera.Text = "Carriera"
        '
        'TCCarriera
        '
        Me.TCCarriera.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TCCarriera.Controls.Add(Me.TabPage1)
        Me.TCCarriera.Controls.Add(Me.TabPage2)
        Me.TCCarriera.Controls.Add(Me.TabPage3)
        Me.TCCarriera.Controls.Add(Me.TabPage6)
        Me.TCCarriera.Location = New System.Drawing.Point(8, 8)
        Me.TCCarriera.Name = "TCCarriera"
        Me.TCCarriera.SelectedIndex = 0
        Me.TCCarriera.Size = New System.Drawing.Size(400, 368)
        Me.TCCarriera.TabIndex = 0
        Me.TCCarriera.Tag = ""
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LstEsami1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(392, 336)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Anno 1°"
        '
        'LstEsami1
        '
        Me.LstEsami1.BackColor = System.Drawing.SystemColors.Window
        Me.LstEsami1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstEsami1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.LstEsami1.ContextMenu = Me.ContextMenu1
        Me.LstEsami1.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstEsami1.FullRowSelect = True
        Me.LstEsami1.GridLines = True
        Me.LstEsami1.LabelEdit = True
        Me.LstEsami1.Location = New System.Drawing.Point(8, 8)
        Me.LstEsami1.MultiSelect = False
        Me.LstEsami1.Name = "LstEsami1"
        Me.LstEsami1.Size = New System.Drawing.Size(376, 320)
        Me.LstEsami1.TabIndex = 5
        Me.LstEsami1.Tag = "2"
        Me.LstEsami1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Esame"
        Me.ColumnHeader7.Width = 227
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Voto"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Crediti"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MIVoto, Me.MICrediti, Me.MIDelEsame, Me.MIAddEsame})
        '
        'MIVoto
        '
        Me.MIVoto.Index = 0
        Me.MIVoto.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MINonSup, Me.MenuItem9, Me.MIIdoneo, Me.MenuItem10, Me.MI18, Me.MI19, Me.MI20, Me.MI21, Me.MI22, Me.MI23, Me.MI24, Me.MI25, Me.MI26, Me.MI27, Me.MI28, Me.MI29, Me.MI30, Me.MI30eLode})
        Me.MIVoto.Text = "Voto:"
        '
        'MINonSup
        '
        Me.MINonSup.Index = 0
        Me.MINonSup.Text = "Non Superato"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 1
        Me.MenuItem9.Text = "-"
        '
        'MIIdoneo
        '
        Me.MIIdoneo.Index = 2
        Me.MIIdoneo.Text = "Idoneo"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 3
        Me.MenuItem10.Text = "-"
        '
        'MI18
        '
        Me.MI18.Index = 4
        Me.MI18.Text = "18"
        '
        'MI19
        '
        Me.MI19.Index = 5
        Me.MI19.Text = "19"
        '
        'MI20
        '
        Me.MI20.Index = 6
        Me.MI20.Text = "20"
        '
        'MI21
        '
        Me.MI21.Index = 7
        Me.MI21.Text = "21"
        '
        'MI22
        '
        Me.MI22.Index = 8
        Me.MI22.Text = "22"
        '
        'MI23
        '
        Me.MI23.Index = 9
        Me.MI23.Text = "23"
        '
        'MI24
        '
        Me.MI24.Index = 10
        Me.MI24.Text = "24"
        '
        'MI25
        '
        Me.MI25.Index = 11
        Me.MI25.Text = "25"
        '
        'MI26
        '
        Me.MI26.Index = 12
        Me.MI26.Text = "26"
        '
        'MI27
        '
        Me.MI27.Index = 13
        Me.MI27.Text = "27"
        '
        'MI28
        '
        Me.MI28.Index = 14
        Me.MI28.Text = "28"
        '
        'MI29
        '
        Me.MI29.Index = 15
        Me.MI29.Text = "29"
        '
        'MI30
        '
        Me.MI30.Index = 16
        Me.MI30.Text = "30"
        '
        'MI30eLode
        '
        Me.MI30eLode.Index = 17
        Me.MI30eLode.Text = "30 e Lode"
        '
        'MICrediti
        '
        Me.MICrediti.Index = 1
        Me.MICrediti.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MICred3, Me.MICred6, Me.MICred9, Me.MICred12, Me.MICred15})
        Me.MICrediti.Text = "Cambia Crediti"
        '
        'MICred3
        '
        Me.MICred3.Index = 0
        Me.MICred3.Text = "3"
        '
        'MICred6
        '
        Me.MICred6.Index = 1
        Me.MICred6.Text = "6"
        '
        'MICred9
        '
        Me.MICred9.Index = 2
        Me.MICred9.Text = "9"
        '
        'MICred12
        '
        Me.MICred12.Index = 3
        Me.MICred12.Text = "12"
        '
        'MICred15
        '
        Me.MICred15.Index = 4
        Me.MICred15.Text = "15"
        '
        'MIDelEsame
        '
        Me.MIDelEsame.Index = 2
        Me.MIDelEsame.Text = "Elimina Esame Selezionato"
        '
        'MIAddEsame
        '
        Me.MIAddEsame.Index = 3
        Me.MIAddEsame.Text = "Aggiungi Nuovo Esame..."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LstEsami2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(392, 336)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Anno 2°"
        '
        'LstEsami2
        '
        Me.LstEsami2.BackColor = System.Drawing.SystemColors.Window
        Me.LstEsami2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstEsami2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LstEsami2.ContextMenu = Me.ContextMenu1
        Me.LstEsami2.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstEsami2.FullRowSelect = True
        Me.LstEsami2.GridLines = True
        Me.LstEsami2.LabelEdit = True
        Me.LstEsami2.Location = New System.Drawing.Point(8, 8)
        Me.LstEsami2.MultiSelect = False
        Me.LstEsami2.Name = "LstEsami2"
        Me.LstEsami2.Size = New System.Drawing.Size(376, 320)
        Me.LstEsami2.TabIndex = 4
        Me.LstEsami2.Tag = "2"
        Me.LstEsami2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Esame"
        Me.ColumnHeader1.Width = 227
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Voto"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Crediti"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LstEsami3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(392, 336)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Anno 3°"
        '
        'LstEsami3
        '
        Me.LstEsami3.BackColor = System.Drawing.SystemColors.Window
        Me.LstEsami3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstEsami3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.LstEsami3.ContextMenu = Me.ContextMenu1
        Me.LstEsami3.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstEsami3.FullRowSelect = True
        Me.LstEsami3.GridLines = True
        Me.LstEsami3.LabelEdit = True
        Me.LstEsami3.Location = New System.Drawing.Point(8, 8)
        Me.LstEsami3.MultiSelect = False
        Me.LstEsami3.Name = "LstEsami3"
        Me.LstEsami3.Size = New System.Drawing.Size(376, 320)
        Me.LstEsami3.TabIndex = 4
        Me.LstEsami3.Tag = "3"
        Me.LstEsami3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Esame"
        Me.ColumnHeader4.Width = 227
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Voto"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Crediti"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.BtnNewCdL)
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.TabPage6.Controls.Add(Me.CmbCdL)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(392, 336)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Cambia C.d.L."
        '
        'BtnNewCdL
        '
        Me.BtnNewCdL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewCdL.Location = New System.Drawing.Point(304, 88)
        Me.BtnNewCdL.Name = "BtnNewCdL"
        Me.BtnNewCdL.Size = New System.Drawing.Size(72, 24)
        Me.BtnNewCdL.TabIndex = 11
        Me.BtnNewCdL.Text = "OK"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(9, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Passa a:"
        '
        'CmbCdL
        '
        Me.CmbCdL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCdL.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCdL.Items.AddRange(New Object() {"Ing. Informatica", "Ing. Elettronica", "Ing. delle Telecomunicazioni", "Ing. dell' Automazione", "Ing. Elettrica"})
        Me.CmbCdL.Location = New System.Drawing.Point(72, 88)
        Me.CmbCdL.Name = "CmbCdL"
        Me.CmbCdL.Size = New System.Drawing.Size(216, 24)
        Me.CmbCdL.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(376, 48)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Attenzione: Procedendo con il cambio del C.d.L. verranno persi tutti i dati già i" & _
        "nseriti (nome, voto, crediti) per gli esami."
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(376, 48)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Attraverso questa schermata è possibile cambiare il Corso di Laurea e quindi avere" & _
        " automaticamente nelle tabelle i relativi esami (senza procedere manualmente)."
        '
        'TPStat
        '
        Me.TPStat.Controls.Add(Me.Label6)
        Me.TPStat.Controls.Add(Me.LblCoeffMerito)
        Me.TPStat.Controls.Add(Me.Label12)
        Me.TPStat.Controls.Add(Me.Label11)
        Me.TPStat.Controls.Add(Me.LblMediaPond110)
        Me.TPStat.Controls.Add(Me.LblMediaPond30)
        Me.TPStat.Controls.Add(Me.LblMediaNorm)
        Me.TPStat.Controls.Add(Me.LblCreditiRag)
        Me.TPStat.Controls.Add(Me.LblNumEsamiSup)
        Me.TPStat.Controls.Add(Me.Label5)
        Me.TPStat.Controls.Add(Me.Label4)
        Me.TPStat.Controls.Add(Me.Label3)
        Me.TPStat.Controls.Add(Me.Label2)
        Me.TPStat.Controls.Add(Me.Label1)
        Me.TPStat.Location = New System.Drawing.Point(4, 28)
        Me.TPStat.Name = "TPStat"
        Me.TPStat.Size = New System.Drawing.Size(416, 376)
        Me.TPStat.TabIndex = 1
        Me.TPStat.Text = "Statistiche"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(240, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "(valido per gli studenti non fuori corso)"
        '
        'LblCoeffMerito
        '
        Me.LblCoeffMerito.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCoeffMerito.Location = New System.Drawing.Point(216, 136)
        Me.LblCoeffMerito.Name = "LblCoeffMerito"
        Me.LblCoeffMerito.Size = New System.Drawing.Size(144, 16)
        Me.LblCoeffMerito.TabIndex = 12
        Me.LblCoeffMerito.Text = "0"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(208, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Coefficiente di merito (E.DI.S.U.):"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(200, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 24)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "(considerando tutti gli esami)"
        '
        'LblMediaPond110
        '
        Me.LblMediaPond110.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMediaPond110.Location = New System.Drawing.Point(264, 88)
        Me.LblMediaPond110.Name = "LblMediaPond110"
        Me.LblMediaPond110.Size = New System.Drawing.Size(112, 16)
        Me.LblMediaPond110.TabIndex = 9
        Me.LblMediaPond110.Text = "0"
        '
        'LblMediaPond30
        '
        Me.LblMediaPond30.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMediaPond30.Location = New System.Drawing.Point(120, 88)
        Me.LblMediaPond30.Name = "LblMediaPond30"
        Me.LblMediaPond30.Size = New System.Drawing.Size(64, 16)
        Me.LblMediaPond30.TabIndex = 8
        Me.LblMediaPond30.Text = "0"
        '
        'LblMediaNorm
        '
        Me.LblMediaNorm.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMediaNorm.Location = New System.Drawing.Point(112, 64)
        Me.LblMediaNorm.Name = "LblMediaNorm"
        Me.LblMediaNorm.Size = New System.Drawing.Size(184, 16)
        Me.LblMediaNorm.TabIndex = 7
        Me.LblMediaNorm.Text = "0"
        '
        'LblCreditiRag
        '
        Me.LblCreditiRag.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCreditiRag.Location = New System.Drawing.Point(120, 40)
        Me.LblCreditiRag.Name = "LblCreditiRag"
        Me.LblCreditiRag.Size = New System.Drawing.Size(120, 16)
        Me.LblCreditiRag.TabIndex = 6
        Me.LblCreditiRag.Text = "0"
        '
        'LblNumEsamiSup
        '
        Me.LblNumEsamiSup.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumEsamiSup.Location = New System.Drawing.Point(168, 16)
        Me.LblNumEsamiSup.Name = "LblNumEsamiSup"
        Me.LblNumEsamiSup.Size = New System.Drawing.Size(112, 16)
        Me.LblNumEsamiSup.TabIndex = 5
        Me.LblNumEsamiSup.Text = "0"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(200, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "in 110mi:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Media Ponderata:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Media Normale:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Credti Raggiunti:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Numero Esami Superati:"
        '
        'TPLaurea
        '
        Me.TPLaurea.Controls.Add(Me.TCStatLaurea)
        Me.TPLaurea.Location = New System.Drawing.Point(4, 28)
        Me.TPLaurea.Name = "TPLaurea"
        Me.TPLaurea.Size = New System.Drawing.Size(416, 376)
        Me.TPLaurea.TabIndex = 2
        Me.TPLaurea.Text = "Statistiche Laurea"
        '
        'TCStatLaurea
        '
        Me.TCStatLaurea.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TCStatLaurea.Controls.Add(Me.TabPage4)
        Me.TCStatLaurea.Controls.Add(Me.TabPage7)
        Me.TCStatLaurea.Controls.Add(Me.TabPage5)
        Me.TCStatLaurea.Location = New System.Drawing.Point(8, 8)
        Me.TCStatLaurea.Name = "TCStatLaurea"
        Me.TCStatLaurea.SelectedIndex = 0
        Me.TCStatLaurea.Size = New System.Drawing.Size(400, 360)
        Me.TCStatLaurea.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.BtnAggiornaVotoLaurea)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.LblVotoLaurea)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.TxtDelta)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.TxtGamma)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.TxtBeta)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.TxtAlfa)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.LblFattoreM)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.LblCredElim)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.LstEsamiLaurea)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(392, 328)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Calcolo del Voto di Laurea"
        '
        'BtnAggiornaVotoLaurea
        '
        Me.BtnAggiornaVotoLaurea.Location = New System.Drawing.Point(296, 304)
        Me.BtnAggiornaVotoLaurea.Name = "BtnAggiornaVotoLaurea"
        Me.BtnAggiornaVotoLaurea.Size = New System.Drawing.Size(80, 24)
        Me.BtnAggiornaVotoLaurea.TabIndex = 24
        Me.BtnAggiornaVotoLaurea.Text = "Aggiorna"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(312, 16)
        Me.Label29.TabIndex = 23
        Me.Label29.Text = "ATTENZIONE: inserire prima i fattori moltiplicativi!"
        '
        'LblVotoLaurea
        '
        Me.LblVotoLaurea.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVotoLaurea.Location = New System.Drawing.Point(216, 312)
        Me.LblVotoLaurea.Name = "LblVotoLaurea"
        Me.LblVotoLaurea.Size = New System.Drawing.Size(72, 16)
        Me.LblVotoLaurea.TabIndex = 22
        Me.LblVotoLaurea.Text = "0"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(32, 312)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(176, 16)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "Voto di laurea  (in 110mi):"
        '
        'TxtDelta
        '
        Me.TxtDelta.Location = New System.Drawing.Point(328, 280)
        Me.TxtDelta.MaxLength = 5
        Me.TxtDelta.Name = "TxtDelta"
        Me.TxtDelta.Size = New System.Drawing.Size(40, 22)
        Me.TxtDelta.TabIndex = 20
        Me.TxtDelta.Text = "0,02"
        Me.TxtDelta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(288, 280)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 16)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "delta:"
        '
        'TxtGamma
        '
        Me.TxtGamma.Location = New System.Drawing.Point(240, 280)
        Me.TxtGamma.MaxLength = 5
        Me.TxtGamma.Name = "TxtGamma"
        Me.TxtGamma.Size = New System.Drawing.Size(40, 22)
        Me.TxtGamma.TabIndex = 18
        Me.TxtGamma.Text = "0,02"
        Me.TxtGamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(184, 280)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "gamma:"
        '
        'TxtBeta
        '
        Me.TxtBeta.Location = New System.Drawing.Point(136, 280)
        Me.TxtBeta.MaxLength = 5
        Me.TxtBeta.Name = "TxtBeta"
        Me.TxtBeta.Size = New System.Drawing.Size(40, 22)
        Me.TxtBeta.TabIndex = 16
        Me.TxtBeta.Text = "0,02"
        Me.TxtBeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(96, 280)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 16)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "beta:"
        '
        'TxtAlfa
        '
        Me.TxtAlfa.Location = New System.Drawing.Point(48, 280)
        Me.TxtAlfa.MaxLength = 5
        Me.TxtAlfa.Name = "TxtAlfa"
        Me.TxtAlfa.Size = New System.Drawing.Size(40, 22)
        Me.TxtAlfa.TabIndex = 14
        Me.TxtAlfa.Text = "1,05"
        Me.TxtAlfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 280)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 16)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "alfa:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 264)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 16)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Fattori moltiplicativi:"
        '
        'LblFattoreM
        '
        Me.LblFattoreM.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFattoreM.Location = New System.Drawing.Point(304, 240)
        Me.LblFattoreM.Name = "LblFattoreM"
        Me.LblFattoreM.Size = New System.Drawing.Size(72, 16)
        Me.LblFattoreM.TabIndex = 11
        Me.LblFattoreM.Text = "0"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(160, 240)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 16)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Fattore M  (in 110mi):"
        '
        'LblCredElim
        '
        Me.LblCredElim.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCredElim.Location = New System.Drawing.Point(120, 240)
        Me.LblCredElim.Name = "LblCredElim"
        Me.LblCredElim.Size = New System.Drawing.Size(32, 16)
        Me.LblCredElim.TabIndex = 8
        Me.LblCredElim.Text = "0"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 240)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 16)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Credti eliminati:"
        '
        'LstEsamiLaurea
        '
        Me.LstEsamiLaurea.BackColor = System.Drawing.SystemColors.Window
        Me.LstEsamiLaurea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstEsamiLaurea.CheckBoxes = True
        Me.LstEsamiLaurea.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.LstEsamiLaurea.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstEsamiLaurea.FullRowSelect = True
        Me.LstEsamiLaurea.GridLines = True
        Me.LstEsamiLaurea.Location = New System.Drawing.Point(8, 40)
        Me.LstEsamiLaurea.MultiSelect = False
        Me.LstEsamiLaurea.Name = "LstEsamiLaurea"
        Me.LstEsamiLaurea.Size = New System.Drawing.Size(376, 192)
        Me.LstEsamiLaurea.TabIndex = 5
        Me.LstEsamiLaurea.Tag = "2"
        Me.LstEsamiLaurea.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Esame"
        Me.ColumnHeader10.Width = 227
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Voto"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Crediti"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(344, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Spuntare gli esami da non considerare (max 12 crediti):"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label30)
        Me.TabPage7.Controls.Add(Me.Label31)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.Label33)
        Me.TabPage7.Location = New System.Drawing.Point(4, 28)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(392, 328)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Info Generali"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 216)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(376, 64)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "Il calcolo del voto di laurea quindi consiste nel moltiplicare il fattore M (che " & _
        "è relativo direttamente alle valutazioni degli esami) e la somma dei quattro fatt" & _
        "ori chiamati alfa, beta, gamma e delta che si presume di ottenere."
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(376, 88)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "Il fattore moltiplicativo K, invece, è dato dal prodotto di 4 fattori che descriv" & _
        "ono: la qualità della tesi, il numero di lodi ottenute, il tempo necessario per i" & _
        "l conseguimento della laurea ed infine eventuali attività formative, seminari o (" & _
        "se previsto) il tirocinio. Questi ultimi fattori sono assegnati dalla commisione " & _
        "di laurea e quindi non prevedibili a priori."
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(376, 40)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Per ottenere il fatore M è possibile non considerare alcuni esami con votazione p" & _
        "iù bassa, fino ad un totale di 12 crediti."
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(376, 40)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Il voto di laurea è ottenuto attraverso la sequente formula: VL = M*K, dove M è l" & _
        "a media ponderata dei singoli voti in 110mi e K è un fattore moltiplicativo."
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(392, 328)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "Info sui Coefficienti"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.AcceptsTab = True
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(376, 312)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.Text = "I seguenti criteri per l'attribuzione dei coefficienti sono stati raccolti dal ver" & _
        "bale n.12 del CUC in Ing. dell'Informazione del 24 nov 2004, pertanto, CUC diffe" & _
        "nti da questo possono aver scelto differenti criteri per gli altri C.d.L." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I criteri per l'attribuzione dei coeffici" & _
        "enti sono:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a) il valore del coefficiente ALFA viene proposto dal Relatore e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     la Commissio" & _
        "ne di Laurea può, con adeguata motivazione," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     modificarlo;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b) il valo" & _
        "re del coefficiente BETA viene proposto dal Relatore e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     la Commissione di Laurea può, con adeguata mot" & _
        "ivazione," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     modificarlo;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c) il valore del coefficient" & _
        "e GAMMA viene calcolato  assegnando" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     0,005 punti per ogni lode;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d) il valore del co" & _
        "efficiente DELTA viene così determinato:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "1) 0,02 punti se lo studente si laurea in 3 anni," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "2) 0,01 punti se lo studente si laurea in 4 anni, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "3) 0,00 punti se lo studente si laurea in 5 anni o più," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "4) come norma transi" & _
        "toria: il coefficiente delta per gli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "            studenti già diplomati o per gli studenti che" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "  si sian" & _
        "o trasferiti da un Corso quinquennale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "            VO al corso triennale NO, sarà valutato in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "            base al" & _
        " numero degli anni impiegati per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "  laurearsi nel NO a partire dalla data di" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "            tra" & _
        "sferimento al NO tenendo conto a quale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "            anno di corso lo studente è stato ammesso," & _
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e) per l’assegnazione della LODE occorre, secondo legge," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     l’unanimità dei Consiglieri,"
        '
        'TPHelp
        '
        Me.TPHelp.Controls.Add(Me.Label7)
        Me.TPHelp.Controls.Add(Me.LinkSito)
        Me.TPHelp.Controls.Add(Me.LinkEmail)
        Me.TPHelp.Controls.Add(Me.Label19)
        Me.TPHelp.Controls.Add(Me.Label18)
        Me.TPHelp.Controls.Add(Me.Label17)
        Me.TPHelp.Controls.Add(Me.Label14)
        Me.TPHelp.Font = New System.Drawing.Font("Bookman Old Style", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPHelp.Location = New System.Drawing.Point(4, 28)
        Me.TPHelp.Name = "TPHelp"
        Me.TPHelp.Size = New System.Drawing.Size(416, 376)
        Me.TPHelp.TabIndex = 3
        Me.TPHelp.Text = "Help"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Bookman Old Style", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 280)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "oppure visita il sito internet:"
        '
        'LinkSito
        '
        Me.LinkSito.ActiveLinkColor = System.Drawing.Color.MediumSeaGreen
        Me.LinkSito.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LinkSito.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkSito.Location = New System.Drawing.Point(104, 304)
        Me.LinkSito.Name = "LinkSito"
        Me.LinkSito.Size = New System.Drawing.Size(192, 16)
        Me.LinkSito.TabIndex = 12
        Me.LinkSito.TabStop = True
        Me.LinkSito.Text = "http://www.sitoweb.example/"
        Me.LinkSito.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkSito.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'LinkEmail
        '
        Me.LinkEmail.ActiveLinkColor = System.Drawing.Color.MediumSeaGreen
        Me.LinkEmail.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LinkEmail.Location = New System.Drawing.Point(160, 248)
        Me.LinkEmail.Name = "LinkEmail"
        Me.LinkEmail.Size = New System.Drawing.Size(80, 16)
        Me.LinkEmail.TabIndex = 11
        Me.LinkEmail.TabStop = True
        Me.LinkEmail.Text = "E-Mail"
        Me.LinkEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkEmail.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Bookman Old Style", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 208)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(384, 32)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Per qualsiasi errore o informazione non esitare a inviarmi una"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Bookman Old Style", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(384, 64)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Se si vuole modificare il nome di un esame basta selezionare l'esame e cliccarci s" & _
        "u una seconda volta, altrimenti, selezionare l'esame e spingere il tasto F2 sull" & _
        "a tastiera, quindi rinominare l'esame."
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Bookman Old Style", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(384, 64)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "E' possibile inserire, cancellare e modificare voto e crediti di ogni esame attra" & _
        "verso il menù a tendina che appare cliccando con il tasto destro del mouse sulla" & _
        " lista degli esami nella vista 'Carriera'."
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Bookman Old Style", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 24)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Il programma è di semplice e rapido utilizzo."
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(8, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(440, 424)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(408, 48)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'FrmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(456, 486)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TCMain)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personal Engineering Student Career 1.3.2"
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCMain.ResumeLayout(False)
        Me.TPCarriera.ResumeLayout(False)
        Me.TCCarriera.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TPStat.ResumeLayout(False)
        Me.TPLaurea.ResumeLayout(False)
        Me.TCStatLaurea.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TPHelp.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
