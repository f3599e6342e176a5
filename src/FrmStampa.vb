Imports System.Data.OleDb

''' <summary>Partial class FrmStampa</summary>
''' <remarks>Classe contenente gli oggetti e le procedure 
''' per la stampa degli atti.</remarks>
Partial Public Class FrmStampa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates every control declared below. Any code that reads or sets those
    ''' controls must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed objects are touched only when disposing is True. On the finalizer path they may
        ' already have been collected.
        If disposing Then
            ' components stays Nothing when the designer created no component needing a container,
            ' so calling Dispose on it unchecked would throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call must run on both paths, including when disposing is False. It releases the
        ' window handle and the child controls, so skipping it leaks them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields. Assigning a new control to a field
    ''' moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents utcStampa As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelUno As System.Windows.Forms.Panel
    Friend WithEvents PanelDue As System.Windows.Forms.Panel
    Friend WithEvents PanelTre As System.Windows.Forms.Panel
    Friend WithEvents btnFine As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblControlloFiles As System.Windows.Forms.Label
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents lblRiepilogo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnAvviaStampa As System.Windows.Forms.Button
    Friend WithEvents btnAnnullaStampa As System.Windows.Forms.Button
    Friend WithEvents btnSfogliaFileStampa As System.Windows.Forms.Button
    Friend WithEvents rdbTD As System.Windows.Forms.RadioButton
    Friend WithEvents rdbFT As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAC As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAR As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Progress values set on this bar must stay between its Minimum and Maximum, or the assignment
    ''' throws.
    ''' </summary>
    Friend WithEvents ProgressBarStampa As System.Windows.Forms.ProgressBar
    Friend WithEvents PanelCinque As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PanelQuattro As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The font buttons must sit in a different parent container from the document-kind buttons.
    ''' Radio buttons that share a parent uncheck each other, so one choice would clear the other.
    ''' </summary>
    Friend WithEvents rdbFontTimes As System.Windows.Forms.RadioButton
    Friend WithEvents rdbFontArial As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The open-file and open-folder options are check boxes, so both can be selected at the same
    ''' time.
    ''' </summary>
    Friend WithEvents chkApriFile As System.Windows.Forms.CheckBox
    Friend WithEvents chkApriCartella As System.Windows.Forms.CheckBox
    Friend WithEvents rdbVR As System.Windows.Forms.RadioButton

#Region "Policy del form"
    ''' <summary>Struttura contenente stato della stampa</summary>
    ''' <remarks>
    '''   <para>Variabile contenente lo stato della stampa:
    '''      <list type="bullet">
    '''         <item>Intero(0) = Stampa non iniziata o annullata</item>
    '''         <item>Intero(1) = In stampa</item>
    '''         <item>Intero(2) = Stampa eseguita</item>
    '''      </list>
    '''   </para>
    ''' </remarks>
    Private statoStampa As ClassMain.StrStampa
    ''' <summary>Azzeramento statoStampa</summary>
    ''' <remarks>Variabile contenente lo stato della stampa:
    '''      <list type="bullet">
    '''         <item>Intero(True) = Uscita dal form tramite Annulla</item>
    '''         <item>Intero(False) = Uscita dal form tramite pulsanti laterali</item>
    '''      </list>
    ''' </remarks>
    Private flagannullachiusuraform As Boolean = False
    ''' <summary>Dichiarazione stringbuilder 'sb'</summary>
    ''' <remarks>Variabile contenente il riferimento allo 
    ''' StringBuilder usato per stampare i contenuti dell'atto.</remarks>
    Private sb As System.Text.StringBuilder
    ''' <summary>Dichiarazione tipo StrIndice 'eleSezioneCorrente'</summary>
    ''' <remarks>Variabile contenente la struttura dati con le informazioni 
    ''' della Sezione attualmente in elaborazione.</remarks>
    Private eleSezioneCorrente As ClassMain.StrIndiceElementi
    ''' <summary>Dichiarazione tipo StrIndice 'eleCapitoloCorrente'</summary>
    ''' <remarks>Variabile contenente la struttura dati con le informazioni 
    ''' del Capitolo attualmente in elaborazione.</remarks>
    Private eleCapitoloCorrente As ClassMain.StrIndiceElementi
    ''' <summary>Dichiarazione tipo StrIndice 'eleRequisitoCorrente'</summary>
    ''' <remarks>Variabile contenente la struttura dati con le informazioni 
    ''' del Requisito attualmente in elaborazione.</remarks>
    Private eleRequisitoCorrente As ClassMain.StrIndiceElementi
    ''' <summary>Dichiarazione tipo StrIndice 'eleParagrafoCorrente'</summary>
    ''' <remarks>Variabile contenente la struttura dati con le informazioni 
    ''' del Paragrafo attualmente in elaborazione.</remarks>
    Private eleParagrafoCorrente As ClassMain.StrIndiceElementi
    ''' <summary>Dichiarazione tipo StrIndice 'eleCommaCorrente'</summary>
    ''' <remarks>Variabile contenente la struttura dati con le informazioni 
    ''' del Comma attualmente in elaborazione.</remarks>
    Private eleCommaCorrente As ClassMain.StrIndiceElementi
#End Region

End Class
