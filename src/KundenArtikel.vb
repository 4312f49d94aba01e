' Shows the articles of the customer currently selected on the Kundenstamm form next to the full
' article table, all filled through table adapters. Opening the form disables Kundenstamm and sets
' its LadenFertig flag, and closing reverses both. A search panel filters the article table by up
' to three text fragments, re-querying on every edit, and cancelling it refills the whole table.
Imports FastReport
Imports System.Drawing.Printing

Partial Public Class KundenArtikel
    Inherits System.Windows.Forms.Form

    Private Sub KArtikel_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
        Me.MEinheitenTableAdapter.Fill(Me.SFDataDataSet.MEinheiten)

        ' Filtered by Kundenstamm.KundeNr, so Kundenstamm must already hold a customer number when
        ' this form loads.
        Me.KundenartikelTableAdapter.Fill(Me.SFDataDataSet.Kundenartikel, Kundenstamm.KundeNr)
        Me.ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)

        ' Kundenstamm stays disabled while this form is open and is re-enabled only in
        ' KArtikel_Closing.
        Kundenstamm.Enabled = False

        ' All ten edit boxes share the single Keypressed handler.
        AddHandler KoberbegriffTextBox.KeyPress, AddressOf Keypressed
        AddHandler KBezeichnung1TextBox.KeyPress, AddressOf Keypressed
        AddHandler KBezeichnung2TextBox.KeyPress, AddressOf Keypressed
        AddHandler KLangtextTextBox.KeyPress, AddressOf Keypressed
        AddHandler KMengeneinheitTextBox.KeyPress, AddressOf Keypressed
        AddHandler KSteuersatzNrTextBox.KeyPress, AddressOf Keypressed
        AddHandler KEKNettoTextBox.KeyPress, AddressOf Keypressed
        AddHandler KKalkFaktorTextBox.KeyPress, AddressOf Keypressed
        AddHandler KVKNettoTextBox.KeyPress, AddressOf Keypressed
        AddHandler KVKBruttoTextBox.KeyPress, AddressOf Keypressed

        KundeTextBox.Text = Kundenstamm.KundeNr
        TextBox1.Text = "  /  " + Kundenstamm.KundeOberbegriff

        KArtSpeichernButton.Enabled = False
        ' Set only after every Fill above has run, and reset to False on closing.
        Kundenstamm.LadenFertig = True
        ' nach Laden der Kundenartikel direkten Kundenbezug anzeigen:
        KundeTextBox.Text = Kundenstamm.KundeNr
        DataGridView1.ClearSelection()
    End Sub

    Private Sub EndeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles EndeButton.Click

        Me.Close()

    End Sub

    Private Sub KArtikel_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Me.FormClosing
        Kundenstamm.Enabled = True
        Kundenstamm.LadenFertig = False
    End Sub

    Private Sub ArtSuchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ArtSuchButton.Click
        SuchBox.Visible = True
        Fragment1TextBox.Focus()
        ' Clearing a non-empty box raises TextChanged, which immediately reruns the search with an
        ' empty first fragment.
        Fragment1TextBox.Text = ""
    End Sub

    Private Sub Fragmentsuche()
        Dim Frag1 = Fragment1TextBox.Text
        Dim Frag2 = Fragment2TextBox.Text
        Dim Frag3 = Fragment3TextBox.Text
        ' Each fragment is passed six times, once per query parameter: typing "abc" in box 1 with
        ' the others empty sends "abc" six times and the empty string twelve times.
        ArtikelTableAdapter.SuchFragment123Volltext(Me.SFDataDataSet.Artikel, Frag1, Frag1, Frag1, Frag1, Frag1, Frag1, Frag2, Frag2, Frag2, Frag2, Frag2, Frag2, Frag3, Frag3, Frag3, Frag3, Frag3, Frag3)
    End Sub

    Private Sub Fragment1TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Fragment1TextBox.TextChanged
        ' Boxes unlock in order, 1 enabling 2 and 2 enabling 3, and nothing here disables them
        ' again.
        Fragment2TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment2TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Fragment2TextBox.TextChanged
        Fragment3TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment3TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Fragment3TextBox.TextChanged
        Fragmentsuche()
    End Sub

    Private Sub AbbruchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles AbbruchButton.Click

        SuchBox.Visible = False

        ' Replaces the filtered search result with the full article table.
        ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)

    End Sub
End Class
