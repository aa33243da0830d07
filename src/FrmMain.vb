' Holds the control fields, the two database connection strings and the working state of a main
' window that derives from Form. The constructor runs the base constructor, then
' InitializeComponent to build the controls, and only then resets a one-column table and a credit
' counter, so both start in a known state. Every control is a Friend WithEvents field, so handlers
' bound with Handles clauses stay attached to whatever control the field currently holds, and
' reassigning a field moves those handlers with it. Dispose releases the components container only
' on an explicit dispose, then always passes the call to the base form.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Componenti Form"

    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TPCarriera As System.Windows.Forms.TabPage
    Friend WithEvents TPStat As System.Windows.Forms.TabPage
    Friend WithEvents TPLaurea As System.Windows.Forms.TabPage
    Friend WithEvents TCMain As System.Windows.Forms.TabControl
    Friend WithEvents TCCarriera As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LstEsami3 As System.Windows.Forms.ListView
    Friend WithEvents LstEsami2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MIVoto As System.Windows.Forms.MenuItem
    Friend WithEvents MICrediti As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
#End Region

    Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Data Source=data.mdb"
    Dim ConnString1 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Data Source=datasup.mdb"
    Dim LabelEd As String
    Dim tableelim As New DataTable
    Dim CredDaElim As Short

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        tableelim.Clear()
        tableelim.Columns.Add("ID")
        CredDaElim = 0
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CmbCdL As System.Windows.Forms.ComboBox
    Friend WithEvents BtnNewCdL As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtAlfa As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblMediaNorm As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LinkEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblCreditiRag As System.Windows.Forms.Label
    Friend WithEvents LblNumEsamiSup As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblFattoreM As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TPHelp As System.Windows.Forms.TabPage
    Friend WithEvents LstEsami1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MI18 As System.Windows.Forms.MenuItem
    Friend WithEvents LblMediaPond30 As System.Windows.Forms.Label
    Friend WithEvents MIAddEsame As System.Windows.Forms.MenuItem
    Friend WithEvents MIDelEsame As System.Windows.Forms.MenuItem
    Friend WithEvents MICred15 As System.Windows.Forms.MenuItem
    Friend WithEvents LstEsamiLaurea As System.Windows.Forms.ListView
    Friend WithEvents MICred12 As System.Windows.Forms.MenuItem
    Friend WithEvents MICred9 As System.Windows.Forms.MenuItem
    Friend WithEvents MICred6 As System.Windows.Forms.MenuItem
    Friend WithEvents MICred3 As System.Windows.Forms.MenuItem
    Friend WithEvents MI30eLode As System.Windows.Forms.MenuItem
    Friend WithEvents MI30 As System.Windows.Forms.MenuItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MI29 As System.Windows.Forms.MenuItem
    Friend WithEvents MI28 As System.Windows.Forms.MenuItem
    Friend WithEvents MI27 As System.Windows.Forms.MenuItem
    Friend WithEvents LblMediaPond110 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MI26 As System.Windows.Forms.MenuItem
    Friend WithEvents MI25 As System.Windows.Forms.MenuItem
    Friend WithEvents MI24 As System.Windows.Forms.MenuItem
    Friend WithEvents MI23 As System.Windows.Forms.MenuItem
    Friend WithEvents MI22 As System.Windows.Forms.MenuItem
    Friend WithEvents MI21 As System.Windows.Forms.MenuItem
    Friend WithEvents MI20 As System.Windows.Forms.MenuItem
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MI19 As System.Windows.Forms.MenuItem
    Friend WithEvents MIIdoneo As System.Windows.Forms.MenuItem
    Friend WithEvents MINonSup As System.Windows.Forms.MenuItem
    Friend WithEvents LblCredElim As System.Windows.Forms.Label
    Friend WithEvents LblCoeffMerito As System.Windows.Forms.Label

End Class
