Imports FastReport.Utils
Imports FastReport.Export.Pdf
Imports System.Drawing.Printing
Imports System.Drawing.Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Faktura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components that the form must dispose along with itself. Because the field is Private,
    ''' only code inside the Faktura class can add to it or read it, across all of its partial
    ''' parts.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ' Neue Buttons für Fortführen und Temp.Pos
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Any code in the same assembly can reach each Friend WithEvents field below. Assigning a new
    ''' object to one of these fields moves its Handles-clause event handlers from the old object to
    ''' the new one, so reassigning a column silently rewires its events.
    ''' </summary>
    Friend WithEvents Vorgangsnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundenNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VorgangsDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oberbegriff As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A text box column only displays its cell values. A format in the column's DefaultCellStyle
    ''' changes the text shown, not the stored value, so sums read from these cells come back as the
    ''' underlying objects.
    ''' </summary>
    Friend WithEvents VKSumme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKSummeRab As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' In a check box column, a cell bound to an empty database field holds DBNull.Value, and a
    ''' cell in the new row holds Nothing. Converting either straight to Boolean can throw, so test
    ''' for both first.
    ''' </summary>
    Friend WithEvents Gedruckt As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ImRABuch As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BruttoKalk As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Strasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DruckDatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZBNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKSumme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rabatt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuerSatzNr As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a separate column object from VKSummeRab, even if both show the same data. A
    ''' DataGridViewColumn can belong to only one grid's Columns collection at a time, so each grid
    ''' needs its own instance.
    ''' </summary>
    Friend WithEvents VKSummeRabDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The seven columns from VortextDGV to FarbeVT match the seven from EndtextDGV to FarbeET type
    ''' for type: three text columns, then three check box columns, then one text column. A change
    ''' to one group needs a matching change to the other to keep them parallel.
    ''' </summary>
    Friend WithEvents VortextDGV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftartVT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftgrösseVT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftstilFettVT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SchriftstilKursivVT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UnterstrichenVT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FarbeVT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndtextDGV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftartET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftgrösseET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftstilFettET As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SchriftstilKursivET As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UnterstrichenET As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FarbeET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vorgangsart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HerkunftNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HerkunftArt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gebucht As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents abgeschlossen As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Generated names such as DataGridViewTextBoxColumn54 say nothing about position, and their
    ''' numbers do not follow declaration order. Neither field order nor the number in a name sets
    ''' where a column appears; the grid's Columns collection and each column's DisplayIndex do.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Steuerbetrag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bruttobetrag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuerSatz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anrede As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' offizielleVorgangsnummer is a column of its own, separate from Vorgangsnummer, so reading
    ''' one never yields the other's value.
    ''' </summary>
    Friend WithEvents offizielleVorgangsnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Checked is a Boolean, but when ThreeState is on, CheckState can also be Indeterminate, and
    ''' Checked then reads True. Code that needs to tell the middle state apart must read
    ''' CheckState.
    ''' </summary>
    Friend WithEvents BebuchtCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A BindingSource hands the current row of its data source to the bound controls. Current
    ''' returns Nothing when the list is empty, so check Count before casting it.
    ''' </summary>
    Friend WithEvents BuchungenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Edits made through bound controls reach the underlying DataTable only after the
    ''' BindingSource's EndEdit. They reach the database only when the table adapter writes them
    ''' back, so that order of calls matters when saving.
    ''' </summary>
    Friend WithEvents BuchungenTableAdapter As SFDataDataSetTableAdapters.BuchungenTableAdapter
    ''' <summary>
    ''' Text is a String and is empty when nothing is typed, so any amount taken from it must be
    ''' parsed. Decimal.TryParse returns False for empty or non-numeric text instead of throwing.
    ''' Parsing follows the current culture's decimal separator, so "1,5" and "1.5" can read
    ''' differently.
    ''' </summary>
    Friend WithEvents TextBoxAbschläge As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the Buchungen adapter, this adapter has no BindingSource field declared beside it in
    ''' this class.
    ''' </summary>
    Friend WithEvents AbschlägeTableAdapter As SFDataDataSetTableAdapters.AbschlägeTableAdapter

    'Merkfelder für die Validierung der Benutzer Eingaben
    Private StilVT As FontStyle
    ''' <summary>
    ''' StilVT and StilET start as FontStyle.Regular, the zero value. Bold, italic and underline are
    ''' separate bit flags that must be combined with Or. For example, Bold Or Italic gives 3 and
    ''' adding Underline gives 7.
    ''' </summary>
    Private StilET As FontStyle
    ''' <summary>
    ''' This starts at 0.0. Any amount multiplied by it before it is assigned comes out as zero, for
    ''' example 100 * StSatz = 0. As a Double it cannot hold every decimal fraction exactly, so sums
    ''' of money derived from it can differ in the last digit.
    ''' </summary>
    Private StSatz As Double

End Class
