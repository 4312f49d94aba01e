<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KundenArtikel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EndeButton As System.Windows.Forms.Button
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents ArtikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArtikelTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ArtikelTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents KundenartikelTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.KundenartikelTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KundenartikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents SteuerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents METextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StSatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuchBox As System.Windows.Forms.GroupBox
    Friend WithEvents AbbruchButton As System.Windows.Forms.Button
    Friend WithEvents Fragment1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtSuchButton As System.Windows.Forms.Button
    Friend WithEvents ArtKopierenButton As System.Windows.Forms.Button
    Friend WithEvents KArtLöschButton As System.Windows.Forms.Button
    Friend WithEvents KArtSpeichernButton As System.Windows.Forms.Button
    Friend WithEvents OberbegriffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bezeichnung1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bezeichnung2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LangtextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MengeneinheitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SteuersatzNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EKNettoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KalkFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VKNettoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents MEinheitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MEinheitenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter
    Friend WithEvents SteuerSaetzeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SteuerSaetzeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter
    Friend WithEvents NrDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StSatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NrDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelStamm As System.Windows.Forms.Label
    Friend WithEvents LabelKunde As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents KVKBruttoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KErtragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents KSteuerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents KMESuchButton As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KStSatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KSTSuchButton As System.Windows.Forms.Button
    Friend WithEvents KoberbegriffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KBezeichnung1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KBezeichnung2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KLangtextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KMengeneinheitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KSteuersatzNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KEKNettoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KKalkFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KVKNettoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KartNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents KAMandant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mandant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KArtSuchButton As System.Windows.Forms.Button
    Friend WithEvents UebernahmeButton As System.Windows.Forms.Button
    Friend WithEvents Suchbox2 As System.Windows.Forms.GroupBox
    Friend WithEvents KAbbruchButton As System.Windows.Forms.Button
    Friend WithEvents KOKButton As System.Windows.Forms.Button
    Friend WithEvents FragmentTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VKBruttoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErtragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oberbegriff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bezeichnung1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bezeichnung2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Langtext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mengeneinheit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuersatzNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKNetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalkFaktor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKNetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKBrutto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bildpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KANr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAOberbegriff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KABezeichnung1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KABezeichnung2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KALangtext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAMengeneinheit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Menge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KASteuersatz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAEKNetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAKalkFaktor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAVKNetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAVKBrutto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAErtrag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAKunde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ertrag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MengeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonÜbernehmen As System.Windows.Forms.Button
    Friend WithEvents Fragment3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fragment2TextBox As System.Windows.Forms.TextBox

    Private NeuGeclickt As Boolean
    Private Modusneu As Boolean
End Class
