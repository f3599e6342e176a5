Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid

''' <summary>The technical file tabs of a comma: summary, evaluation rows, attachments, images, aids, examples.</summary>
Public Class FascicoloTecnicoTests

    Private Const Comma As String = "1.1.2-1"

    Private documento As String

    ''' <summary>A new document, the comma selected in the tree and the "fascicolo" tab on the given inner tab.</summary>
    Private Function ApriScheda(ByVal scheda As String) As frmMain
        Dim frm As frmMain = Programma.Avvia()
        documento = Programma.NuovoDocumento(frm)
        frm.ObjTree.SelectedNode = Nodo(frm.ObjTree.Nodes, "COM," & Comma & ",")
        Application.DoEvents()
        frm.utcMain.Tabs("fascicolo").Selected = True
        frm.utcFascicoloTecnico.Tabs(scheda).Selected = True
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Nodo(ByVal nodi As TreeNodeCollection, ByVal inizio As String) As TreeNode
        For Each n As TreeNode In nodi
            If CStr(n.Tag).StartsWith(inizio) Then Return n
            Dim trovato As TreeNode = Nodo(n.Nodes, inizio)
            If trovato IsNot Nothing Then Return trovato
        Next
        Return Nothing
    End Function

    ''' <summary>A click on the button of a tab tool bar that carries the tag: the tool bar raises ButtonClick.</summary>
    Private Shared Sub Premi(ByVal barra As ToolBar, ByVal tag As String)
        Dim bottone As ToolBarButton = barra.Buttons.Cast(Of ToolBarButton)().First(Function(b) CStr(b.Tag) = tag)
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, {New ToolBarButtonClickEventArgs(bottone)})
        Application.DoEvents()
    End Sub

    ''' <summary>The rows of a document table for the comma, read from the file.</summary>
    Private Function Righe(ByVal sql As String) As DataTable
        Dim tabella As New DataTable()
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & documento)
            Using da As New Mono.Data.Sqlite.SqliteDataAdapter(sql, conn)
                da.Fill(tabella)
            End Using
        End Using
        Return tabella
    End Function

    Private Shared Function Controllo(Of T As Control)(ByVal f As Form, ByVal nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    <Fact>
    Public Sub RiepilogoStatoERisultatoSalvatiEMostrati()
        Dim frm As frmMain = ApriScheda("riepilogo")
        Dim visti = Programma.ConDialoghi(Sub() Premi(frm.tbarFascicoloTecnicoRiepilogo, "btnModificaFtRiepilogo"),
                                          Sub(f)
                                              Controllo(Of UltraCombo)(f, "cboStato").Value = 1
                                              Controllo(Of UltraCombo)(f, "cboRisultato").Value = 4
                                              Controllo(Of Button)(f, "btnOk").PerformClick()
                                          End Sub)
        Assert.Equal({"Stato: Valutato", "Risultato: Applicabile"}, frm.lsvRiepilogoFt.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
        Dim r = Righe("SELECT ftrStato, ftrRisultato FROM FtRiepilogo WHERE comCodice = '" & Comma & "'")
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal(1L, CLng(r.Rows(0)(0)))
        Assert.Equal(4L, CLng(r.Rows(0)(1)))
    End Sub

    <Fact>
    Public Sub ValutazioneNuovaModificataEliminata()
        Dim frm As frmMain = ApriScheda("valutazione")
        For Each testo In {"Primo", "Secondo"}
            Programma.ConDialoghi(Sub() Premi(frm.tbarFascicoloTecnicoValutazione, "btnNuovoFtValutazione"),
                                  Sub(f)
                                      Controllo(Of TextBox)(f, "txtConformita").Text = testo & " EC"
                                      Controllo(Of TextBox)(f, "txtSicurezza").Text = testo & " MA"
                                      Controllo(Of TextBox)(f, "txtCommento").Text = testo & " CO"
                                      Controllo(Of Button)(f, "btnOk").PerformClick()
                                  End Sub)
        Next
        Assert.Equal(2, frm.grdValutazioneFt.Rows.Count)
        Assert.Equal("Secondo EC", frm.grdValutazioneFt.ActiveRow.Cells("ftvEC").Value)
        Dim r = Righe("SELECT ftvOrdine, ftvEC, ftvMA, ftvCO FROM FtValutazione WHERE comCodice = '" & Comma & "' ORDER BY ftvOrdine")
        Assert.Equal({10L, 20L}, r.Rows.Cast(Of DataRow)().Select(Function(x) CLng(x(0))).ToArray())
        Assert.Equal("Primo MA", r.Rows(0)(2))

        Dim visti = Programma.ConDialoghi(Sub() DoppioClic(frm.grdValutazioneFt, 0),
                                          Sub(f)
                                              Controllo(Of TextBox)(f, "txtOrdine").Text = "30"
                                              Controllo(Of TextBox)(f, "txtCommento").Text = "Cambiato"
                                              Controllo(Of Button)(f, "btnOk").PerformClick()
                                          End Sub)
        r = Righe("SELECT ftvOrdine, ftvCO FROM FtValutazione WHERE ftvEC = 'Primo EC'")
        Assert.Equal(30L, CLng(r.Rows(0)(0)))
        Assert.Equal("Cambiato", r.Rows(0)(1))

        visti = Programma.ConDialoghi(Sub() Premi(frm.tbarFascicoloTecnicoValutazione, "btnEliminaFtValutazione"), AddressOf Si)
        Assert.Contains(visti, Function(t) t.Contains("Eliminare l'elemento selezionato?"))
        Assert.Equal(1, frm.grdValutazioneFt.Rows.Count)
        Assert.Equal(1, Righe("SELECT * FROM FtValutazione").Rows.Count)
    End Sub

    ''' <summary>Answers Yes to a question box.</summary>
    Private Shared Sub Si(ByVal f As Form)
        f.Controls.OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.Yes).PerformClick()
    End Sub

    ''' <summary>A double click on a grid row as the mouse makes it: the row becomes active and DoubleClickRow follows.</summary>
    Private Shared Sub DoppioClic(ByVal griglia As UltraGrid, ByVal riga As Integer)
        Dim dgv = CType(GetType(UltraGrid).GetField("_dgv", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(griglia), DataGridView)
        Dim cella = dgv.GetCellDisplayRectangle(dgv.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index, riga, False)
        GetType(UltraGrid).GetMethod("Dgv_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(griglia, {dgv, New MouseEventArgs(MouseButtons.Left, 2, cella.X + 2, cella.Y + 2, 0)})
        Application.DoEvents()
    End Sub

End Class
