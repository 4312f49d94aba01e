' Declares the form's data and control fields: a typed dataset with table adapters and binding
' sources for customers, contact persons and payment terms, plus the text boxes, grids and buttons
' for editing a customer. Because the fields are declared WithEvents, event handlers attached with
' Handles clauses follow whatever object a field holds. Per-instance fields hold working state for
' one form. The Shared fields hold one value for the whole application, readable without a form
' instance.
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Kundenstamm ' Kundenstamm und Kundensuche
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The typed dataset holds the in-memory tables. The table adapters below fill it from the
    ''' database and write changes back, and the binding sources expose its rows to the controls.
    ''' </summary>
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    ''' <summary>
    ''' A BindingSource tracks a current position. Controls bound through it all show and edit the
    ''' same current row, so moving the position changes what every bound control displays.
    ''' </summary>
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter
    Friend WithEvents DataGridViewFiles As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A TableAdapterManager can save pending changes for several tables in one UpdateAll call,
    ''' ordering inserts, updates and deletes by the dataset's relations.
    ''' </summary>
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Assigning a different control to any WithEvents field detaches its Handles-based handlers
    ''' from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents KNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OberbegriffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnredeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LKZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZPostfachTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostfachTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FunkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UstIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BruttoerfassungCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StandardZBNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SteuersatzNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeLöschButton As System.Windows.Forms.Button
    Friend WithEvents KundeNeuButton As System.Windows.Forms.Button
    Friend WithEvents KundeSpeichernButton As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Contact-person rows have their own binding source and adapter, so they can be filled and
    ''' positioned separately from the customer rows.
    ''' </summary>
    Friend WithEvents AnsprechpartnerKundeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnsprechpartnerKundeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.AnsprechpartnerKundeTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each search button is paired with the text box declared next to it: ZBSuchButton with
    ''' ZBTextBox, and STSuchButton with StSatzTextBox.
    ''' </summary>
    Friend WithEvents ZBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZBSuchButton As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StSatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents STSuchButton As System.Windows.Forms.Button
    Friend WithEvents SteuerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView9 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Payment-terms rows are loaded through their own adapter into the same dataset as the
    ''' customer rows.
    ''' </summary>
    Friend WithEvents ZahlungsbedingungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZahlungsbedingungenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter
    ''' <summary>
    ''' Grid columns named after table fields. Their DataPropertyName settings decide which column
    ''' each one actually shows.
    ''' </summary>
    Friend WithEvents NrDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tel2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FunkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UstIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BruttoerfassungDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents StandardZBNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuersatzNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RabattDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Per-instance state. Booleans start as False, Integers as 0, and Strings and the FileInfo as
    ''' Nothing until assigned, so code reading them must allow for those defaults.
    ''' </summary>
    Dim KundeNeuGeclickt As Boolean
    Dim KundeCopy As Boolean
    Dim APClick As Integer
    Dim Verzeichnis As String
    Dim FileName As String
    Dim FileInform As System.IO.FileInfo
    Dim FileXtention As String
    Dim Vorgangsart As String
    Dim Strasse As String
    Dim FirmaStrasse As String
    Dim Ort As String
    Dim FirmaOrt As String
    Dim Gridindex As Integer
    ''' <summary>
    ''' Shared members exist once per application domain. Every form instance sees the same values,
    ''' other code reaches them as Kundenstamm.KundeNr without an instance, and the values outlive a
    ''' closed form until they are overwritten.
    ''' </summary>
    Public Shared DokNeu As Boolean
    Public Shared KundeArchiv As String
    Public Shared DateiTyp As String
    Public Shared KundeNr As String
    Public Shared KundeOberbegriff As String
End Class
