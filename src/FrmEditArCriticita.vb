' Declares the state of a Windows Forms dialog: the controls it holds, a set of private text and
' flag fields, and its construction and disposal steps. The constructor only calls
' InitializeComponent, so every Friend control field stays Nothing until that call has run, and no
' code in this class may touch the controls earlier. Disposal releases the components container
' when the form is disposed explicitly, then hands off to the base Form. The private fields carry
' values between the form's own members, and none of them is read or written here.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class FrmEditArCriticita
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call; on the finalizer path it is False,
        ' and managed objects such as the container must not be touched then, since they may
        ' already have been finalized.
        If disposing Then
            ' The container can remain Nothing when no component needing it was ever created, so
            ' it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths and after the container is released, so the base Form frees its own
        ' handle and child controls last.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes any method declared with a Handles clause on one of these fields attach to
    ''' the control's events whenever a control is assigned, and detach from the control it
    ''' replaces; Friend makes the fields reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents txtOrdine As System.Windows.Forms.TextBox
    Friend WithEvents lblOrdine As System.Windows.Forms.Label
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button

    Friend WithEvents out_lbl3_1415 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_1113 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_810 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_57 As System.Windows.Forms.Label
    Friend WithEvents out_lbl3_34 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_1415 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_1113 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_810 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_57 As System.Windows.Forms.Label
    Friend WithEvents out_lbl4_34 As System.Windows.Forms.Label
    Friend WithEvents cboFasiDiVita As System.Windows.Forms.ComboBox
    Friend WithEvents lblFasiDiVita As System.Windows.Forms.Label
    Friend WithEvents PanelClasseIn As System.Windows.Forms.Panel
    Friend WithEvents PanelClasseOut As System.Windows.Forms.Panel
    Friend WithEvents cboPerNo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtLocazionePericolo As System.Windows.Forms.TextBox
    Friend WithEvents lsvPersoneEsposte As System.Windows.Forms.ListView
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnPEMeno As System.Windows.Forms.Button
    Friend WithEvents btnPEPiu As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnSILPL As System.Windows.Forms.Button
    Friend WithEvents chkMisuraInsufficiente As System.Windows.Forms.CheckBox
    Friend WithEvents chkMisuraSufficiente As System.Windows.Forms.CheckBox
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents grbFrequenza As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cboPericolo As System.Windows.Forms.ComboBox
    Friend WithEvents cboLocPericolo As System.Windows.Forms.ComboBox
    Friend WithEvents cboLocazionePericolo As System.Windows.Forms.ComboBox
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lsvModelli As System.Windows.Forms.ListView
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents btnMoPiu As System.Windows.Forms.Button
    Friend WithEvents btnMoMeno As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents cboRid1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtImmagine1 As System.Windows.Forms.TextBox
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtImmagine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents cboRid2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtImmagine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents cboRid3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents btnSfoglia3 As System.Windows.Forms.Button
    Friend WithEvents btnSfoglia2 As System.Windows.Forms.Button
    Friend WithEvents btnSfoglia1 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents btnPTPiu As System.Windows.Forms.Button
    Friend WithEvents btnPTMeno As System.Windows.Forms.Button
    Friend WithEvents lsvPittogrammi As System.Windows.Forms.ListView
    ''' <summary>
    ''' Declared WithEvents like the controls, so this data object's events can be handled through
    ''' Handles clauses in the same way.
    ''' </summary>
    Friend WithEvents dsSalvataggio As CynoRo.XSalvataggio
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents cboOperazioni As System.Windows.Forms.ComboBox
    Friend WithEvents txtIstrPitt As System.Windows.Forms.TextBox
    Friend WithEvents txtImmagine_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtImmagine_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtImmagine_3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These fields start with fixed defaults, the strings as empty text and the two flags as True
    ''' and False, so they can be read safely before any member assigns them.
    ''' </summary>
    Private flagprimofocus As Boolean = True
    Private labelIN As String = ""
    Private labelOUT As String = ""
    Private coloreIN As String = ""
    Private coloreOUT As String = ""

    Private descrizioneSIL As String = ""
    Private descrizionePL As String = ""
    Private abilitatoSILPL As Boolean = False

    Private testoPersoneEsposte As String = ""
    Private testoModelli As String = ""

    Private testoRid1 As String = ""
    Private testoRid1Imm As String = ""
    Private testoRid2 As String = ""
    Private testoRid2Imm As String = ""
    Private testoRid3 As String = ""
    Private testoRid3Imm As String = ""
    ''' <summary>
    ''' Unlike the strings above, this field and the six below have no initializer and start as
    ''' Nothing; VB's = comparison and &amp; concatenation treat Nothing as empty text, but calling
    ''' a String member such as Length or Trim on them throws NullReferenceException until they are
    ''' assigned.
    ''' </summary>
    Private testoPittogrammi As String
    Private ridriga1 As String
    Private ridriga2 As String
    Private ridriga3 As String
    Private nomeImmagine1 As String
    Private nomeImmagine2 As String
    Private nomeImmagine3 As String

    ''' <summary>
    ''' Building the controls is the constructor's only step; any work placed before
    ''' InitializeComponent would find every control field still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
