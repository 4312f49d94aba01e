' Holds the designer-side part of the Artikelstamm form: the fields for its grid columns, text
' boxes, date picker and customer binding source with its table adapter, plus a few form-level
' flags. The constructor first creates all controls through InitializeComponent. It then registers
' the form and the main grid with two helper classes, and turns off the empty new-row line of the
' company grid. Dispose frees the designer's component container before the base form cleans up
' its own resources. Every control field listed here is declared WithEvents, so any Handles clause
' naming one is wired as soon as the field is assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Artikelstamm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These flags start as False and NeueNummer starts at zero; they keep their values for the
    ''' lifetime of one form instance and are reset only by creating a new form.
    ''' </summary>
    Dim modusneu As Boolean = False
    Dim modusneu2 As Boolean = False
    Dim NeueNummer As Integer
    Dim ArtNeuGeclickt As Boolean = False
    Dim VKNgeaendert As Boolean = False

    ''' <summary>
    ''' The order matters here, because the fields are Nothing until InitializeComponent has run.
    ''' Calling either Anmelden before it, or touching FirmaDataGridView before it, would pass or
    ''' dereference Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The whole form is handed over here, rather than a single control, so the helper receives
        ' the form after all its child controls already exist.
        CheckStateBindung.Anmelden(Me)
        'Mono: das verborgene, leer gebundene Firmengrid hinge sonst eine leere Zeile an und hätte keine aktuelle Zeile
        FirmaDataGridView.AllowUserToAddRows = False
        ' Only DataGridView1 is registered here; the company grid gets no registration and only
        ' has its add-row line switched off.
        NeueZeile.Anmelden(DataGridView1)
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if releasing the
        ' component container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so other managed objects
            ' such as the container are left alone and only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are the generated column fields of a grid; their display setup and data bindings are
    ''' assigned inside InitializeComponent, not here.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VKBruttoGesamtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VKNettoGesamtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VKNettoRabTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MengeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKNr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The binding source sits between the customer data and its bound controls, so moving its
    ''' current position changes which customer record those controls show.
    ''' </summary>
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed-dataset TableAdapter loads and saves the customer table through its Fill and Update
    ''' methods.
    ''' </summary>
    Friend WithEvents KundenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter
    Friend WithEvents OberbegriffTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OberbegriffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bezeichnung1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bezeichnung2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LangtextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MengeneinheitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuersatzNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKNettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalkFaktorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKNettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bildpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fragment3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fragment2TextBox As System.Windows.Forms.TextBox

End Class
