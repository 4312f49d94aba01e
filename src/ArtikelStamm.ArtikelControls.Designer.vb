Partial Class Artikelstamm
    Inherits System.Windows.Forms.Form

    Friend WithEvents EndeButton As System.Windows.Forms.Button
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents ArtikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OberbegriffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bezeichnung1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bezeichnung2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LangtextTextBoxXXX As System.Windows.Forms.TextBox
    Friend WithEvents MengeneinheitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SteuersatzNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KalkFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ArtSuchButton As System.Windows.Forms.Button
    Friend WithEvents ArtKopierenButton As System.Windows.Forms.Button
    Friend WithEvents ArtLöschButton As System.Windows.Forms.Button
    Friend WithEvents ArtNeuButton As System.Windows.Forms.Button
    Friend WithEvents ArtSpeichernButton As System.Windows.Forms.Button
    Friend WithEvents SuchBox As System.Windows.Forms.GroupBox
    Friend WithEvents AbbruchButton As System.Windows.Forms.Button
    Friend WithEvents Fragment1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtikelTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ArtikelTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StSatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents STSuchButton As System.Windows.Forms.Button
    Friend WithEvents MESuchButton As System.Windows.Forms.Button
    Friend WithEvents METextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents SteuerSaetzeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SteuerSaetzeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter
    Friend WithEvents NrDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StSatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents MEinheitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MEinheitenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter
    Friend WithEvents NrDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mandant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKNettoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VKNettoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
